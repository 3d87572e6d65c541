Option Strict Off
Option Explicit On

Namespace RS_ExcelReport
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class pLorvoVexPositionMstHstSelectPerfAttrDataRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' DebuggerNonUserCode makes the debugger step over these accessors by default. Members
        ''' added by hand in this file are replaced when the service reference is regenerated, so
        ''' extend the partial class in a separate file instead.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnrealisedGainsExchg() As Decimal
            Get
                ' There is no DBNull guard here. If the column holds DBNull, the cast throws
                ' InvalidCastException rather than StrongTypingException, and this class has no
                ' IsNull helper for the column. Test it with DataRow.IsNull when the value can be
                ' missing. The same holds for every property before qIndexBenchmark.
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.UnrealisedGainsExchgColumn),Decimal)
            End Get
            Set
                ' Assigning Nothing to this Decimal property stores 0, not DBNull, because VB
                ' turns Nothing into the type's default before the setter runs.
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.UnrealisedGainsExchgColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DRGainsExchg holds text, not a number. The row never checks it against
        ''' UnrealisedGainsExchg, so keeping the two columns in agreement is left to whatever code
        ''' writes them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DRGainsExchg() As String
            Get
                ' A String column also fails the cast on DBNull, so a missing value surfaces as an
                ' exception, not as Nothing or an empty string.
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.DRGainsExchgColumn),String)
            End Get
            Set
                ' Under Option Strict Off a number assigned here is turned into text by CStr using
                ' the current culture. So 1234.5 can be stored as "1234,5" where the comma is the
                ' decimal separator, and later parsing must use the same culture.
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.DRGainsExchgColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CRGainsExchg follows the DRGainsExchg pattern: a String read with a plain cast and no
        ''' Is...Null helper.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRGainsExchg() As String
            Get
                ' Indexing by the DataColumn object rather than by name skips a name lookup on
                ' each read. For a row that has been deleted, this indexer throws
                ' DeletedRowInaccessibleException, and the same holds for every getter in this
                ' class.
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.CRGainsExchgColumn),String)
            End Get
            Set
                ' Writing through the row indexer raises the table's ColumnChanging and
                ' ColumnChanged events. Outside BeginEdit it also moves an Unchanged row to
                ' Modified, so handlers and RowState-driven updates see each of these setters.
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.CRGainsExchgColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' TIncome is Decimal, so sums stay exact in base ten: 0.1 + 0.2 gives exactly 0.3 here,
        ''' unlike the Double columns further down.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TIncome() As Decimal
            Get
                ' Decimal arithmetic on this value throws DivideByZeroException when the divisor
                ' is zero, where a Double division would quietly return Infinity.
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.TIncomeColumn),Decimal)
            End Get
            Set
                ' Under Option Strict Off a Double can be assigned here and narrows to Decimal. A
                ' value beyond about 7.9E28, such as 1E30, throws OverflowException before the row
                ' is written.
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.TIncomeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' TRealisedGain and TRealisedGainFX are separate Decimal columns. Nothing in this row adds
        ''' them together or checks one against the other.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TRealisedGain() As Decimal
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.TRealisedGainColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.TRealisedGainColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Mixing this Decimal with a Double, as in TRealisedGainFX * Ratio, makes VB widen the
        ''' Decimal to Double. The result keeps only about 15 to 17 significant digits, so
        ''' 12345678901234.5678 * 1.0 comes out near 12345678901234.568.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TRealisedGainFX() As Decimal
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.TRealisedGainFXColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.TRealisedGainFXColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The getter returns a copy of the Decimal value. Changing that copy leaves the row as it
        ''' was until the new number is assigned back through the setter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TUnrealisedGainsStock() As Decimal
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.TUnrealisedGainsStockColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.TUnrealisedGainsStockColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' TUnrealisedGainsExchg and UnrealisedGainsExchg are distinct columns despite the shared
        ''' stem. Writing one leaves the other untouched.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TUnrealisedGainsExchg() As Decimal
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.TUnrealisedGainsExchgColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.TUnrealisedGainsExchgColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal carries 28 to 29 significant digits, so 12345678901234.56789 survives a round
        ''' trip through this property without rounding.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValGains() As Decimal
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.ValGainsColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.ValGainsColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CheckValReturn, Ratio, PriceCurr, PurchaseYTM, ValueYTM, qRank, BndCalc_c,
        ''' fPriceMultiple and fRefPrice all use Double, so the floating-point caveats noted in this
        ''' getter apply to each of them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CheckValReturn() As Double
            Get
                ' This is Double, not Decimal. Binary floating point cannot hold most decimal
                ' fractions exactly: 0.1 + 0.2 gives 0.30000000000000004. Compare this value
                ' against a tolerance rather than with equality. The same applies to the other
                ' Double columns.
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.CheckValReturnColumn),Double)
            End Get
            Set
                ' Assigning a Decimal here is a widening conversion, allowed even under Option
                ' Strict On, yet it can still drop digits: 12345678901234.56789D is stored as
                ' roughly 12345678901234.568.
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.CheckValReturnColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Double division never throws. 1.0 / 0.0 gives Infinity and 0.0 / 0.0 gives NaN, and
        ''' either can be stored in this column. Test with Double.IsNaN, because NaN = NaN is False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Ratio() As Double
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.RatioColumn),Double)
            End Get
            Set
                ' No range check runs before the write, so a negative ratio, Infinity or NaN is
                ' stored exactly as given.
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.RatioColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Math.Round on this Double rounds half to even by default, so 2.5 becomes 2 and 3.5
        ''' becomes 4. Pass MidpointRounding.AwayFromZero when 2.5 must become 3.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PriceCurr() As Double
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.PriceCurrColumn),Double)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.PriceCurrColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' PurchaseYTM and ValueYTM are independent Double columns. The row computes neither from
        ''' the other and does not compare them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PurchaseYTM() As Double
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.PurchaseYTMColumn),Double)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.PurchaseYTMColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CDec on this Double keeps about 15 significant digits, so the stored binary value
        ''' nearest 0.1 comes back as exactly 0.1D rather than its full binary expansion.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValueYTM() As Double
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.ValueYTMColumn),Double)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.ValueYTMColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' AccruedInterest, AmortAccreation and Diminution each sit next to a DR... and CR...
        ''' String pair. As with the gains columns, the pairs are plain text with no rule tying them
        ''' to the amount.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccruedInterest() As Decimal
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.AccruedInterestColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.AccruedInterestColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' VB's = on Strings treats Nothing and "" as equal, so a comparison on this value cannot
        ''' tell an empty string from a missing one. DBNull never reaches that comparison, because
        ''' the cast throws first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DRAccruedInt() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.DRAccruedIntColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.DRAccruedIntColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String equality in VB follows the project's Option Compare setting, which decides
        ''' whether comparisons on this column are case sensitive.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRAccruedInt() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.CRAccruedIntColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.CRAccruedIntColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Negative amounts are stored as given. Neither the getter nor the setter applies a sign
        ''' or range check.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AmortAccreation() As Decimal
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.AmortAccreationColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.AmortAccreationColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The property name ends in Accre while the amount column is AmortAccreation. Each
        ''' property reads its own DataColumn on the same table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DRAmortAccre() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.DRAmortAccreColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.DRAmortAccreColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Like its DR counterpart, this column converts numbers assigned under Option Strict Off
        ''' to text using the current culture.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRAmortAccre() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.CRAmortAccreColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.CRAmortAccreColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Diminution is Decimal, so totals across many rows add up exactly. Summing the Double
        ''' columns instead would gather floating-point error.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Diminution() As Decimal
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.DiminutionColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.DiminutionColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Text stored here is returned as it was written. Surrounding spaces are not trimmed by
        ''' either accessor.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DRDiminution() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.DRDiminutionColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.DRDiminutionColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CRDiminution pairs with DRDiminution in name only. Setting one does not clear or check
        ''' the other.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRDiminution() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.CRDiminutionColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.CRDiminutionColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Held as String, so leading zeros survive. Converting it to a number under Option Strict
        ''' Off would drop them, turning "0012" into 12.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qBankAccNo() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.qBankAccNoColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.qBankAccNoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Under Option Strict Off a Double assigned here is rounded half to even before narrowing,
        ''' so 1.5 and 2.5 both store 2.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qIntSector() As Short
            Get
                ' Short holds -32768 to 32767. With Option Strict Off, an Integer such as 40000
                ' assigned here narrows implicitly and throws OverflowException at the caller.
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.qIntSectorColumn),Short)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.qIntSectorColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Double.CompareTo ranks NaN below every number, so sorting a list by qRank puts rows with
        ''' a NaN rank first in ascending order.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qRank() As Double
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.qRankColumn),Double)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.qRankColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' An empty string in this column reads back as "" without error. Only DBNull makes the
        ''' cast throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Board() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.BoardColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.BoardColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer holds -2,147,483,648 to 2,147,483,647. Under Option Strict Off, a Long of
        ''' 3000000000 assigned here throws OverflowException, and 2.5 is rounded half to even and
        ''' stores 2.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CloseCycle() As Integer
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.CloseCycleColumn),Integer)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.CloseCycleColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A Date carries a time of day, so two values on the same calendar day compare unequal
        ''' unless both are cut down with .Date first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LCD() As Date
            Get
                ' Date is a value type, so assigning Nothing stores DateTime.MinValue, not DBNull,
                ' and no SetNull helper exists to clear this column.
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.LCDColumn),Date)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.LCDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' NCD minus LCD yields a TimeSpan whose Days property truncates: a gap of one day and 23
        ''' hours reports 1.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NCD() As Date
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.NCDColumn),Date)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.NCDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The stored Double is returned as written. The row applies no rounding of its own before
        ''' or after the write.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BndCalc_c() As Double
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.BndCalc_cColumn),Double)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.BndCalc_cColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ExFaceValue is Decimal, so multiplying it by a Double column such as fPriceMultiple
        ''' produces a Double and gives up Decimal's exact base-ten digits.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExFaceValue() As Decimal
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.ExFaceValueColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.ExFaceValueColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ExPreAcq and PreAcqSC are plain Decimal columns. No arithmetic links them inside this
        ''' row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExPreAcq() As Decimal
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.ExPreAcqColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.ExPreAcqColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ExPreAcqSC and PreAcqSC are separate columns. Writing one never updates the Ex-prefixed
        ''' or unprefixed partner.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExPreAcqSC() As Decimal
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.ExPreAcqSCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.ExPreAcqSCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' PreAcqSC reads and writes like the other Decimal columns. A DBNull value surfaces as
        ''' InvalidCastException from this getter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PreAcqSC() As Decimal
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.PreAcqSCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.PreAcqSCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' TestValue is Decimal. Under Option Strict Off, assigning the String "abc" fails in the
        ''' conversion and throws InvalidCastException at the caller, before the row is written.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TestValue() As Decimal
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.TestValueColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.TestValueColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The key is kept as text. Comparing two keys with = is subject to Option Compare, while
        ''' String.Equals with StringComparison.Ordinal is always case sensitive.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vaHedgeTagKey() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.vaHedgeTagKeyColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.vaHedgeTagKeyColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' iMultiEvtFlag is Integer, not Boolean, so any integer can be stored. Under Option Strict
        ''' Off, assigning True writes -1, so a test written as "= 1" misses a flag set from a
        ''' Boolean.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property iMultiEvtFlag() As Integer
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.iMultiEvtFlagColumn),Integer)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.iMultiEvtFlagColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Any Double, including 0 and negative values, is accepted, so code that divides by this
        ''' multiple must handle 0 itself.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property fPriceMultiple() As Double
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.fPriceMultipleColumn),Double)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.fPriceMultipleColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' fRefPrice * fPriceMultiple stays in Double: 0.1 * 3 gives 0.30000000000000004. Round
        ''' before display or comparison.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property fRefPrice() As Double
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.fRefPriceColumn),Double)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.fRefPriceColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' VB arithmetic on two Short values yields a Short, so iDelta + 1 when iDelta is 32767
        ''' overflows before any assignment takes place.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property iDelta() As Short
            Get
                ' Same range limit as qIntSector: assigning a value outside -32768 to 32767 throws
                ' OverflowException before the row is touched.
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.iDeltaColumn),Short)
            End Get
            Set
                ' A value that fits in Short is written unchanged. A Double such as 3.5 assigned
                ' under Option Strict Off is rounded half to even and stores 4.
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.iDeltaColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Assigning Date.Now stores the local clock time. The Date value carries no offset, so
        ''' readers in another time zone see the same wall-clock time.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.KeyInDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' KeyInBy is plain text with no length or format check in this row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.KeyInByColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This is the first property whose getter guards against DBNull. It and the three after it
        ''' each have an Is...Null and Set...Null pair further down.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qIndexBenchmark() As String
            Get
                ' Unlike the getters above, this one catches the cast failure, so reading a DBNull
                ' value gives a StrongTypingException naming the column and table. Call
                ' IsqIndexBenchmarkNull first when the value may be absent.
                Try 
                    ' The Try covers only this cast. Any other exception from the row indexer,
                    ' such as DeletedRowInaccessibleException, passes through unchanged.
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.qIndexBenchmarkColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The original InvalidCastException is kept as the inner exception.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qIndexBenchmark' in table 'pLorvoVexPositionMstHstSelectPerfAttrDa"& _ 
                            "ta' is DBNull.", e)
                End Try
            End Get
            Set
                ' Setting a string here replaces any DBNull, after which IsqIndexBenchmarkNull
                ' returns False.
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.qIndexBenchmarkColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The setter takes a Short, so clearing the column cannot be done by assignment. Only
        ''' SetqKLSESectorNull puts DBNull back.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qKLSESector() As Short
            Get
                ' qKLSESector may be DBNull, unlike qIntSector. Check IsqKLSESectorNull before
                ' reading, or this getter throws StrongTypingException.
                Try 
                    ' Only InvalidCastException is turned into StrongTypingException. An
                    ' OverflowException from this conversion would reach the caller as it is.
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.qKLSESectorColumn),Short)
                Catch e As Global.System.InvalidCastException
                    ' The two literals join into one message. The split falls mid-word, so
                    ' searching the source for the full table name will not find this line.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qKLSESector' in table 'pLorvoVexPositionMstHstSelectPerfAttrData"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                ' Setting any Short here, zero included, ends the DBNull state, after which
                ' IsqKLSESectorNull returns False.
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.qKLSESectorColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' qAssetClass uses the same guarded pattern as qIndexBenchmark: DBNull raises
        ''' StrongTypingException, and an empty string reads back normally.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qAssetClass() As String
            Get
                ' Check IsqAssetClassNull before reading. A DBNull value throws here instead of
                ' returning Nothing.
                Try 
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.qAssetClassColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The message states that the value is DBNull because, for a String cast, that
                    ' is the case in which the conversion fails.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qAssetClass' in table 'pLorvoVexPositionMstHstSelectPerfAttrData"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning "" stores an empty string, not DBNull, so IsqAssetClassNull returns
                ' False afterwards.
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.qAssetClassColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' qCompanyID is text, so identifiers keep any leading zeros and letters exactly as stored.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCompanyID() As String
            Get
                ' Check IsqCompanyIDNull before reading. A DBNull value throws here instead of
                ' returning Nothing.
                Try 
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.qCompanyIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' As in the other guarded getters, the caught exception becomes the inner
                    ' exception, so its stack trace stays available when logging.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qCompanyID' in table 'pLorvoVexPositionMstHstSelectPerfAttrData'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                ' A new value replaces DBNull, and IsqCompanyIDNull then returns False.
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.qCompanyIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqIndexBenchmarkNull() As Boolean
            ' Returns True exactly when the qIndexBenchmark getter would throw for DBNull, so this
            ' is the check to make before reading.
            Return Me.IsNull(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.qIndexBenchmarkColumn)
        End Function
        
        ''' <summary>
        ''' Clearing writes through the same indexer as the setter. It therefore also raises the
        ''' column change events and marks an Unchanged row Modified.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqIndexBenchmarkNull()
            ' Stores DBNull rather than an empty string. IsqIndexBenchmarkNull then returns True
            ' and the getter throws until a new value is set.
            Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.qIndexBenchmarkColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqKLSESectorNull() As Boolean
            ' Returns True exactly when the qKLSESector getter would throw for DBNull.
            Return Me.IsNull(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.qKLSESectorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqKLSESectorNull()
            ' Clearing to DBNull is the only way to mark this Short column empty. Assigning 0
            ' stores a real zero.
            Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.qKLSESectorColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns True exactly when the qAssetClass getter would throw for DBNull. A stored ""
        ''' gives False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqAssetClassNull() As Boolean
            Return Me.IsNull(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.qAssetClassColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqAssetClassNull()
            ' After this, IsqAssetClassNull returns True and reading qAssetClass throws until a
            ' value is assigned.
            Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.qAssetClassColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns True only for DBNull. An empty string gives False and reads back through
        ''' qCompanyID without error.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqCompanyIDNull() As Boolean
            Return Me.IsNull(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.qCompanyIDColumn)
        End Function
        
        ''' <summary>
        ''' Because this writes to the row, a later update driven by RowState treats the cleared
        ''' company ID as a change to save.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqCompanyIDNull()
            ' After this, IsqCompanyIDNull returns True and reading qCompanyID throws until a
            ' value is assigned.
            Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.qCompanyIDColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class pLorvoVexPositionMstHstSelectBndSPMatRow
        Inherits Global.System.Data.DataRow
        
    End Class
    
End Class
End Namespace
