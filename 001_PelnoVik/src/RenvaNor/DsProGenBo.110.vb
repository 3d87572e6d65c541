Namespace RenvaNor
Partial Public Class DsProGenBo
    Inherits DataSet
    
    Partial Public Class pvLorvoVexPositionMstHstGetFWDHoldingForMaturityRow
        Inherits DataRow
        
        ''' <summary>
        ''' DebuggerNonUserCode makes the debugger step over these accessors when only user code is
        ''' shown, so a break on a bad cast lands in the caller. GeneratedCode marks the class as
        ''' tool output. The class is Partial, so hand-written members belong in a separate partial
        ''' file that regeneration does not overwrite.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HistoryDate() As Date
            Get
                ' This getter has no Try, so a DBNull cell makes the CType throw
                ' InvalidCastException directly. Every getter in this row behaves this way except
                ' AccruedInterest and AmortAccreation.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.HistoryDateColumn),Date)
            End Get
            Set
                ' Writing through the DataRow indexer runs the column's checks and raises
                ' ColumnChanging/ColumnChanged. It can also move RowState to Modified, which
                ' changes what a later GetChanges or table update picks up.
                Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.HistoryDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each typed property here reads and writes one cell of this row by passing the table's
        ''' DataColumn object to the DataRow indexer. This avoids the per-call name lookup that a
        ''' string key would need, and it cannot misspell a column name.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qMasterID() As String
            Get
                ' An empty string and DBNull are different here. An empty string converts
                ' normally, while DBNull makes the String conversion throw InvalidCastException.
                ' Test the cell for DBNull before reading it if the column can be empty.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.qMasterIDColumn),String)
            End Get
            Set
                ' Outside BeginEdit and EndEdit, this assignment is checked at once. If qMasterID
                ' takes part in a unique constraint that the data set enforces, a duplicate value
                ' throws ConstraintException on this line rather than at a later commit.
                Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.qMasterIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' qProductType, like the other String columns here, returns the stored text exactly, with
        ''' no trimming or case folding.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qProductType() As String
            Get
                ' The default indexer reads the current row version. On a row whose RowState is
                ' Deleted that version is gone, so the read throws DeletedRowInaccessibleException
                ' before the cast runs.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.qProductTypeColumn),String)
            End Get
            Set
                ' A value that differs only in letter case or trailing spaces is stored as a
                ' distinct string. Whether the table's constraints treat it as equal depends on
                ' the table's CaseSensitive setting, not on this setter.
                Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.qProductTypeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' No setter in this row compares one date with another, so a PurchaseDate later than
        ''' MaturityDate is stored without complaint. Any ordering rule between the date columns has
        ''' to be enforced by the caller.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PurchaseDate() As Date
            Get
                ' The returned Date carries any time-of-day part held in the cell. To test for the
                ' same calendar day, compare .Date on both sides, because 10:30 and midnight on
                ' one day are otherwise unequal.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.PurchaseDateColumn),Date)
            End Get
            Set
                ' Date is a value type, so this setter cannot empty the cell. A Date variable that
                ' was never assigned holds 1 January of year 1, and passing it here stores that
                ' date rather than DBNull.
                Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.PurchaseDateColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MarketValueDate() As Date
            Get
                ' Date is System.DateTime. Whether the time part and Kind come back unchanged
                ' after travelling through the service depends on the column's DateTimeMode, not
                ' on this property.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.MarketValueDateColumn),Date)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.MarketValueDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Subtracting PurchaseDate from MaturityDate yields a TimeSpan. For 1 March to 31 March,
        ''' Days is 30, and differing time parts show up only as a fraction in TotalDays.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MaturityDate() As Date
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.MaturityDateColumn),Date)
            End Get
            Set
                ' The assigned Date is stored as given. Nothing here moves it to another day or
                ' checks it against PurchaseDate.
                Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.MaturityDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' qFundCode and qStockCode are separate cells. Nothing in this row ties a stock code to a
        ''' fund code or checks that either exists elsewhere.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.qFundCodeColumn),String)
            End Get
            Set
                ' The fund code is written exactly as passed. A code with stray spaces is a
                ' different value to any lookup that compares strings.
                Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.qFundCodeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.qStockCodeColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.qStockCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ParcelID is a String, so identifiers with leading zeros or letters keep their exact
        ''' form. Comparing it with a number requires an explicit conversion by the caller.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ParcelID() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.ParcelIDColumn),String)
            End Get
            Set
                ' If two rows share a ParcelID, this setter does not notice. Uniqueness holds only
                ' if the table declares a constraint on this column.
                Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.ParcelIDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnitFaceValue() As Decimal
            Get
                ' Decimal keeps base-10 values exactly, up to 28-29 significant digits. A face
                ' value such as 100.01 round-trips unchanged, unlike the Double columns in this
                ' row.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.UnitFaceValueColumn),Decimal)
            End Get
            Set
                ' Decimal arithmetic does not wrap. A result beyond about 7.9E+28 in magnitude
                ' throws OverflowException, so UnitFaceValue times a very large quantity fails
                ' loudly instead of storing a wrong number.
                Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.UnitFaceValueColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CostSC and CostFC are two independent cells. Setting one never recalculates the other,
        ''' and nothing here applies ExchgRate between them.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CostSC() As Decimal
            Get
                ' Decimal keeps its scale, so 100.10 read here equals 100.1 in comparisons but
                ' prints as 100.10. Display code should fix the number of decimals explicitly.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.CostSCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.CostSCColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CostFC() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.CostFCColumn),Decimal)
            End Get
            Set
                ' Writing CostFC leaves DevCostFC untouched. Any amount derived from CostFC must
                ' be recomputed and assigned by the caller.
                Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.CostFCColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DevCostFC() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.DevCostFCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.DevCostFCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Status is plain text to this row. No setter limits it to a set of values, so a caller
        ''' that tests it must match the spelling stored in the cell.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Status() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.StatusColumn),String)
            End Get
            Set
                ' A row still in the Added state stays Added after this assignment. Only an
                ' Unchanged row becomes Modified.
                Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.StatusColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' BookValue and BookValue1Int are separate Decimal cells, and neither getter derives one
        ''' from the other.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BookValue() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.BookValueColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.BookValueColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BookValue1Int() As Decimal
            Get
                ' Adding BookValue1Int to another Decimal column stays exact in base 10. For
                ' example, 0.1 plus 0.2 gives exactly 0.3.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.BookValue1IntColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.BookValue1IntColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' MarketValueSC, MarketValueFC, RefMarketValueFC and LastMarketValue are four distinct
        ''' cells. Setting any one leaves the others as they were.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MarketValueSC() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.MarketValueSCColumn),Decimal)
            End Get
            Set
                ' The column keeps the Decimal at full precision, so 12.345678 written here reads
                ' back as 12.345678 until something outside this row rounds it.
                Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.MarketValueSCColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MarketValueFC() As Decimal
            Get
                ' MarketValueFC and CostFC can be subtracted directly as Decimals and the result
                ' stays exact. For example, 105.25 minus 100.10 is 5.15.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.MarketValueFCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.MarketValueFCColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RefMarketValueFC() As Decimal
            Get
                ' RefMarketValueFC is read independently of MarketValueFC, and the row keeps no
                ' rule that the two agree.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.RefMarketValueFCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.RefMarketValueFCColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LastMarketValue() As Decimal
            Get
                ' LastMarketValue is only as current as the last assignment or fill, because the
                ' row does not refresh it on its own.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.LastMarketValueColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.LastMarketValueColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExchgRate() As Double
            Get
                ' ExchgRate is a binary Double, while the amount columns are Decimal. In VB,
                ' Decimal * Double gives a Double, so mixing them loses exact base-10 arithmetic.
                ' For example, 0.1 + 0.2 is 0.30000000000000004 as Double but 0.3 as Decimal.
                ' Convert with CDec before combining if the result must stay exact.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.ExchgRateColumn),Double)
            End Get
            Set
                ' Passing a Decimal here widens it to Double without a cast, so digits beyond
                ' roughly 15 to 17 significant figures are dropped. For example,
                ' 1.23456789012345678901 arrives as about 1.2345678901234568.
                Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.ExchgRateColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnrealisedGainsStock() As Decimal
            Get
                ' UnrealisedGainsStock is a Decimal, while DRGainsStock and CRGainsStock beside it
                ' are Strings. The amount and the two text cells are set separately, and nothing
                ' here keeps them consistent.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.UnrealisedGainsStockColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.UnrealisedGainsStockColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DRGainsStock is read without any parsing, so its content is whatever text the cell
        ''' holds.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DRGainsStock() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.DRGainsStockColumn),String)
            End Get
            Set
                ' The setter stores the string as given. If the column sets a MaxLength, a longer
                ' value is rejected with ArgumentException at the moment of assignment.
                Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.DRGainsStockColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRGainsStock() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.CRGainsStockColumn),String)
            End Get
            Set
                ' Setting CRGainsStock does not clear or check DRGainsStock, so a row can hold
                ' both, either or neither.
                Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.CRGainsStockColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnrealisedGainsExchg() As Decimal
            Get
                ' UnrealisedGainsExchg follows the same Decimal pattern as UnrealisedGainsStock
                ' and is independent of it. A total of both needs an explicit addition by the
                ' caller.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.UnrealisedGainsExchgColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.UnrealisedGainsExchgColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DRGainsExchg() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.DRGainsExchgColumn),String)
            End Get
            Set
                ' As with the stock pair, DRGainsExchg and CRGainsExchg are written one cell at a
                ' time. A change to one leaves the other unchanged.
                Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.DRGainsExchgColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRGainsExchg() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.CRGainsExchgColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.CRGainsExchgColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValGains() As Decimal
            Get
                ' ValGains is a stored Decimal. It is not computed from the market or cost columns
                ' when read.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.ValGainsColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.ValGainsColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CheckValReturn() As Double
            Get
                ' This is a Double, so comparisons against a fixed value need a tolerance. A
                ' result that prints as 1 may be stored as 0.9999999999999999.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.CheckValReturnColumn),Double)
            End Get
            Set
                ' A Double can hold NaN, and in VB NaN = NaN is False. A NaN written here
                ' therefore matches no comparison, not even with itself, and Double.IsNaN is the
                ' way to detect it.
                Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.CheckValReturnColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Ratio() As Double
            Get
                ' Ratio is a Double. Multiplying a Decimal amount by it yields a Double unless it
                ' is first passed through CDec.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.RatioColumn),Double)
            End Get
            Set
                ' Double division by zero yields Infinity or NaN rather than throwing. A ratio
                ' computed with a zero denominator is stored here as that value without error.
                Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.RatioColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PriceCurr() As Double
            Get
                ' PriceCurr is a Double, so multiplying it by a Decimal amount such as
                ' UnitFaceValue produces a Double unless the price is first passed through CDec.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.PriceCurrColumn),Double)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.PriceCurrColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PurchaseYTM() As Double
            Get
                ' PurchaseYTM and ValueYTM are both Doubles. Subtracting one from the other can
                ' leave a tiny nonzero remainder even when the two look equal.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.PurchaseYTMColumn),Double)
            End Get
            Set
                ' PurchaseYTM is stored as given. This row does not compute it from prices or
                ' dates.
                Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.PurchaseYTMColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValueYTM() As Double
            Get
                ' To decide whether ValueYTM equals PurchaseYTM, test Math.Abs of their difference
                ' against a small tolerance such as 1E-9 instead of using =.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.ValueYTMColumn),Double)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.ValueYTMColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccruedInterest() As Decimal
            Get
                ' Only this getter and AmortAccreation wrap the conversion in a Try. Here a DBNull
                ' cell surfaces as StrongTypingException, with the original InvalidCastException
                ' kept as the inner exception. Code that catches StrongTypingException to spot
                ' empty cells only sees these two columns that way.
                Try 
                    ' Only InvalidCastException is caught. Any other exception from the indexer,
                    ' such as DeletedRowInaccessibleException on a deleted row, passes through
                    ' unwrapped and without the column name.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.AccruedInterestColumn),Decimal)
                Catch e As InvalidCastException
                    ' The column and table names in this message are joined with "& _" across two
                    ' lines. The joined text must still name this column, since the message is the
                    ' only place that says which cell failed.
                    Throw New StrongTypingException("The value for column 'AccruedInterest' in table 'pvLorvoVexPositionMstHstGetFWDHoldin"& _ 
                            "gForMaturity' is DBNull.", e)
                End Try
            End Get
            Set
                ' The setter takes a Decimal, so it can replace a DBNull with a number but can
                ' never put DBNull back.
                Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.AccruedInterestColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DRAccruedInt() As String
            Get
                ' DRAccruedInt and CRAccruedInt are text cells that sit beside AccruedInterest.
                ' None of the three setters reads or updates the others.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.DRAccruedIntColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.DRAccruedIntColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRAccruedInt() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.CRAccruedIntColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.CRAccruedIntColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AmortAccreation() As Decimal
            Get
                ' This uses the same Try/Catch as AccruedInterest, so DBNull here raises
                ' StrongTypingException rather than a bare InvalidCastException.
                Try 
                    ' A caller that wants zero for an empty cell can catch StrongTypingException
                    ' around this read. It can also test the cell with the row's IsNull before
                    ' reading, and both routes treat a DBNull cell the same way.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.AmortAccreationColumn),Decimal)
                Catch e As InvalidCastException
                    ' The original InvalidCastException is passed as the inner exception, so its
                    ' stack trace is kept for logging while the outer message names the column.
                    Throw New StrongTypingException("The value for column 'AmortAccreation' in table 'pvLorvoVexPositionMstHstGetFWDHoldi"& _ 
                            "ngForMaturity' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning a Decimal here replaces the DBNull. After that, the getter returns the
                ' value instead of throwing.
                Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.AmortAccreationColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DRAmortAccre() As String
            Get
                ' DRAmortAccre and CRAmortAccre are text cells beside AmortAccreation. Writing the
                ' amount does not fill them in.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.DRAmortAccreColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.DRAmortAccreColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRAmortAccre() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.CRAmortAccreColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.CRAmortAccreColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Diminution() As Decimal
            Get
                ' Diminution is a Decimal read without a Try. Unlike AccruedInterest and
                ' AmortAccreation beside it, a DBNull here throws a plain InvalidCastException.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.DiminutionColumn),Decimal)
            End Get
            Set
                ' Diminution is independent of BookValue and the market value columns. Nothing
                ' here recomputes it when they change.
                Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.DiminutionColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DRDiminution() As String
            Get
                ' DRDiminution and CRDiminution follow the same independent text pattern as the
                ' other DR and CR pairs in this row.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.DRDiminutionColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.DRDiminutionColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRDiminution() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.CRDiminutionColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.CRDiminutionColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' qBankAccNo is a String, so leading zeros survive. Converting it to a number would turn
        ''' 00123 into 123.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qBankAccNo() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.qBankAccNoColumn),String)
            End Get
            Set
                ' The setter does not check the format of the account number, so any string the
                ' column accepts is stored.
                Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.qBankAccNoColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qIntSector() As Short
            Get
                ' Short covers only -32768 to 32767. If the cell holds a wider integer, a value
                ' such as 40000 makes the conversion throw OverflowException instead of
                ' truncating.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.qIntSectorColumn),Short)
            End Get
            Set
                ' The setter takes a Short, so a caller holding an Integer must narrow it first.
                ' CShort on 70000 throws OverflowException rather than storing a wrapped value.
                Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.qIntSectorColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qRank() As Double
            Get
                ' qRank is read as a Double, so a whole-number rank must be compared after
                ' rounding, or converted with CInt. CInt uses banker's rounding, so 2.5 becomes 2
                ' and 3.5 becomes 4.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.qRankColumn),Double)
            End Get
            Set
                ' A whole-number rank assigned here is held exactly as a Double, as every integer
                ' up to 2^53 is. For example, 3 is stored as exactly 3.
                Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.qRankColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Board() As String
            Get
                ' Board is read as stored text, and the row does not check it against any list.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.BoardColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.BoardColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CloseCycle() As Integer
            Get
                ' Integer covers -2147483648 to 2147483647. A wider stored value fails the
                ' conversion with OverflowException in the same way.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.CloseCycleColumn),Integer)
            End Get
            Set
                ' The setter takes an Integer, so a Long must go through CInt first. CInt throws
                ' OverflowException above 2147483647.
                Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.CloseCycleColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LCD() As Date
            Get
                ' LCD holds a Date with the same DBNull rule as the other non-Try getters. Reading
                ' an empty cell throws InvalidCastException.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.LCDColumn),Date)
            End Get
            Set
                ' LCD and NCD are set separately. Nothing here keeps NCD after LCD or recomputes
                ' one from the other.
                Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.LCDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NCD() As Date
            Get
                ' NCD returns any time-of-day part stored in the cell, just as the other Date
                ' getters do.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.NCDColumn),Date)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.NCDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BndCalc_c() As Double
            Get
                ' BndCalc_c is a Double that is returned as stored and never recalculated here.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.BndCalc_cColumn),Double)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.BndCalc_cColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExFaceValue() As Decimal
            Get
                ' The ExFaceValue, ExPreAcq and ExPreAcqSC getters convert with CType and no Try.
                ' An empty cell in any of them stops the read with InvalidCastException, so
                ' callers iterating many rows must guard each read.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.ExFaceValueColumn),Decimal)
            End Get
            Set
                ' Writing ExFaceValue leaves UnitFaceValue unchanged, because the two face value
                ' cells are independent.
                Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.ExFaceValueColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExPreAcq() As Decimal
            Get
                ' ExPreAcq and ExPreAcqSC are two separate Decimal cells. Setting one does not
                ' adjust the other.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.ExPreAcqColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.ExPreAcqColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExPreAcqSC() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.ExPreAcqSCColumn),Decimal)
            End Get
            Set
                ' ExPreAcqSC is stored at full Decimal precision. The SC and non-SC amounts are
                ' never converted into each other in this row.
                Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.ExPreAcqSCColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
