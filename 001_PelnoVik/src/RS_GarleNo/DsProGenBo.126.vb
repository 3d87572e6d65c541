Option Strict Off
Option Explicit On

Imports System.Xml.Serialization

Namespace RS_GarleNo
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class pvLorvoVexPositionMstHstSelectCurrentUTFHoldingRow
            Inherits DataRow
            
            ''' <summary>
            ''' DebuggerNonUserCode makes the debugger treat these accessors as external code. With
            ''' Just My Code enabled, stepping skips them and exceptions raised inside are shown at
            ''' the caller.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DRGainsExchg() As String
                Get
                    ' Getters without a Try block, like this one, raise a bare
                    ' InvalidCastException when the column holds DBNull. Only FoFV wraps that
                    ' failure in a StrongTypingException. Callers that may meet a null here must
                    ' test the column with IsNull before reading.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.DRGainsExchgColumn),String)
                End Get
                Set
                    ' Assigning through the row indexer raises the table's ColumnChanging and
                    ' ColumnChanged events. For a row that is already Unchanged in its table, the
                    ' assignment also marks it Modified, so the row becomes part of the pending
                    ' changes.
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.DRGainsExchgColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' CRGainsExchg reads and writes only its own String column. A value written here
            ''' leaves DRGainsExchg and every other column of the row as they were.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CRGainsExchg() As String
                Get
                    ' The row indexer returns the Default version of the value. Between BeginEdit
                    ' and EndEdit that is the Proposed value, and otherwise the Current one, so an
                    ' edit that has not been committed is already visible to this getter.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.CRGainsExchgColumn),String)
                End Get
                Set
                    ' Writing to a deleted row throws DeletedRowInaccessibleException. A detached
                    ' row, for example one just made by the table's NewRow, can be written, and
                    ' the value is kept when the row is later added to the table.
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.CRGainsExchgColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' TIncome is the first of several Decimal amounts on this row. Each getter converts
            ''' the boxed object from the indexer with CType, and each setter passes a Decimal to
            ''' the column. The column then stores it in its own DataType.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TIncome() As Decimal
                Get
                    ' Decimal columns keep exact base-10 amounts. Under Option Strict Off,
                    ' arithmetic that mixes them with the Double columns of this row is converted
                    ' implicitly, and the Double side can carry binary rounding.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.TIncomeColumn),Decimal)
                End Get
                Set
                    ' Under Option Strict Off a Double argument is narrowed to Decimal before the
                    ' setter runs. That conversion keeps 15 significant digits, so a computed 0.1
                    ' + 0.2 arrives as exactly 0.3 instead of the Double's 0.30000000000000004.
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.TIncomeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' TRealisedGain follows the same rules as TIncome. The getter has no fallback for a
            ''' missing amount and never returns zero in its place.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TRealisedGain() As Decimal
                Get
                    ' A DBNull here throws InvalidCastException from the Visual Basic conversion
                    ' run by CType. When an amount may be absent, check it first with IsNull on
                    ' TRealisedGainColumn.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.TRealisedGainColumn),Decimal)
                End Get
                Set
                    ' A Double argument that is NaN, or whose size goes past the Decimal range of
                    ' about 7.9E+28, cannot be narrowed to Decimal. It raises OverflowException at
                    ' the call site, before the column is touched.
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.TRealisedGainColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' TRealisedGainFX is a separate Decimal column from TRealisedGain. Reading one never
            ''' reads or adjusts the other.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TRealisedGainFX() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.TRealisedGainFXColumn),Decimal)
                End Get
                Set
                    ' If the column is marked ReadOnly in the schema, this assignment throws
                    ' ReadOnlyException, and the same holds for every setter in this class.
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.TRealisedGainFXColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' TUnrealisedGainsStock and TUnrealisedGainsExchg are stored in separate Decimal
            ''' columns. Each accessor reads only its own column, so a caller that needs their sum
            ''' has to add the two itself.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TUnrealisedGainsStock() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.TUnrealisedGainsStockColumn),Decimal)
                End Get
                Set
                    ' When the table enforces constraints, an assignment that breaks a unique key
                    ' or relation on this column fails with ConstraintException, and the old value
                    ' stays.
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.TUnrealisedGainsStockColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' TUnrealisedGainsExchg is another Decimal amount. Its getter and setter behave
            ''' exactly as the TIncome pair does.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TUnrealisedGainsExchg() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.TUnrealisedGainsExchgColumn),Decimal)
                End Get
                Set
                    ' Inside BeginEdit the value written here is only proposed. CancelEdit throws
                    ' it away, and EndEdit makes it Current.
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.TUnrealisedGainsExchgColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ValGains is the last of this group of Decimal amounts. Double columns follow it, and
            ''' mixing the two kinds in arithmetic goes through the implicit conversions noted at
            ''' TIncome.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ValGains() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.ValGainsColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.ValGainsColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' CheckValReturn is the first Double column of the row. Its value passes through the
            ''' indexer as a boxed Double and is unboxed by CType.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CheckValReturn() As Double
                Get
                    ' This column holds a Double, so its value is binary floating point. Comparing
                    ' it for equality against an exact figure may fail even when the printed
                    ' values match.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.CheckValReturnColumn),Double)
                End Get
                Set
                    ' A Double column accepts NaN and the infinities. Every comparison with NaN is
                    ' False, so even CheckValReturn = CheckValReturn is False once NaN is stored.
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.CheckValReturnColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Ratio is a Double column with no range check in this accessor. Zero, negative values
            ''' and infinities are all stored unchanged.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Ratio() As Double
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.RatioColumn),Double)
                End Get
                Set
                    ' A Decimal argument widens to Double implicitly. Digits beyond the roughly 15
                    ' to 17 significant digits that a Double can hold are lost in that conversion.
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.RatioColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' PriceCurr holds a Double. A price that must stay exact to the last decimal place
            ''' loses that exactness here, unlike the Decimal amounts above.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PriceCurr() As Double
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.PriceCurrColumn),Double)
                End Get
                Set
                    ' Passing an Integer or Short widens to Double without loss, so whole-number
                    ' prices are stored exactly up to 2^53.
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.PriceCurrColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' PurchaseYTM and ValueYTM are two independent Double columns. Setting one does not
            ''' recompute the other.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PurchaseYTM() As Double
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.PurchaseYTMColumn),Double)
                End Get
                Set
                    ' A String argument is converted to Double under Option Strict Off. Text that
                    ' does not parse, such as "abc", throws InvalidCastException before the column
                    ' is reached.
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.PurchaseYTMColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ValueYTM uses the same unguarded Double getter as PurchaseYTM, so a DBNull in either
            ''' one throws on read.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ValueYTM() As Double
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.ValueYTMColumn),Double)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.ValueYTMColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' AccruedInterest is a Decimal amount, and two String columns named DRAccruedInt and
            ''' CRAccruedInt follow it. Each of the three is read and written on its own.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AccruedInterest() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.AccruedInterestColumn),Decimal)
                End Get
                Set
                    ' A setter never compares the new value with the old one. Assigning the same
                    ' amount again still goes through the column's change events.
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.AccruedInterestColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' DRAccruedInt is a String column. The getter hands back the stored string as it is,
            ''' without trimming or case changes.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DRAccruedInt() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.DRAccruedIntColumn),String)
                End Get
                Set
                    ' Under Option Strict Off a number passed here becomes its string form, so 42
                    ' is stored as "42". If the column has a MaxLength, a longer string is
                    ' rejected with ArgumentException.
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.DRAccruedIntColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' CRAccruedInt pairs by name with DRAccruedInt and is a separate String column with
            ''' the same unguarded getter.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CRAccruedInt() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.CRAccruedIntColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.CRAccruedIntColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' AmortAccreation, DRAmortAccre and CRAmortAccre repeat the pattern of
            ''' AccruedInterest: one Decimal amount followed by two String columns.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AmortAccreation() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.AmortAccreationColumn),Decimal)
                End Get
                Set
                    ' Assigning Nothing to a Decimal property passes 0D, so this setter cannot be
                    ' used to clear the column. Clearing takes DBNull.Value assigned through the
                    ' DataRow indexer.
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.AmortAccreationColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' DRAmortAccre reads its String column and throws on DBNull like the other String
            ''' getters without a Try block.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DRAmortAccre() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.DRAmortAccreColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.DRAmortAccreColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' CRAmortAccre is the second String column of this group. It is read and written on
            ''' its own.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CRAmortAccre() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.CRAmortAccreColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.CRAmortAccreColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Diminution, DRDiminution and CRDiminution form the third group with the same shape:
            ''' a Decimal amount and two String columns.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Diminution() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.DiminutionColumn),Decimal)
                End Get
                Set
                    ' Decimal arguments arrive unchanged. Only Double or String arguments pass
                    ' through an implicit conversion that can throw before this line runs.
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.DiminutionColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' DRDiminution is a plain String accessor. An empty string and DBNull are different
            ''' states, and only DBNull makes the getter throw.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DRDiminution() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.DRDiminutionColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.DRDiminutionColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' CRDiminution follows DRDiminution exactly, on its own column.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CRDiminution() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.CRDiminutionColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.CRDiminutionColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' qBankAccNo is stored as a String, so leading zeros in the stored text are kept as
            ''' they are.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qBankAccNo() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.qBankAccNoColumn),String)
                End Get
                Set
                    ' A numeric argument would be converted to text and lose any leading zeros:
                    ' 0123 passed as an Integer is stored as "123".
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.qBankAccNoColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' qIntSector is a Short column. The getter's CType narrows the boxed value to Short.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qIntSector() As Short
                Get
                    ' If the stored value does not fit in a Short, this conversion throws
                    ' OverflowException. A DBNull throws InvalidCastException instead.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.qIntSectorColumn),Short)
                End Get
                Set
                    ' The property type is Short, so the value must lie between -32768 and 32767.
                    ' Passing a wider Integer that is out of range fails with an OverflowException
                    ' in the implicit conversion, before the assignment happens.
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.qIntSectorColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' qRank holds a Double. Whole-number ranks read back exactly, while fractional ones
            ''' carry the rounding of binary floating point.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qRank() As Double
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.qRankColumn),Double)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.qRankColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Board is a plain String column with an unguarded getter.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Board() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.BoardColumn),String)
                End Get
                Set
                    ' The string goes to the column by reference through the indexer. No copy or
                    ' normalisation is made in this setter.
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.BoardColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' CloseCycle is an Integer column. Reads narrow the boxed value with CType, so an
            ''' out-of-range stored value throws OverflowException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CloseCycle() As Integer
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.CloseCycleColumn),Integer)
                End Get
                Set
                    ' Under Option Strict Off a Double argument is rounded to Integer by banker's
                    ' rounding: 2.5 becomes 2 and 3.5 becomes 4. A fractional cycle count never
                    ' throws here.
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.CloseCycleColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property LCD() As Date
                Get
                    ' A DBNull date throws InvalidCastException here. It does not come back as
                    ' Date.MinValue or Nothing, so there is no default date to test against.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.LCDColumn),Date)
                End Get
                Set
                    ' Date is a value type, so assigning Nothing passes Date.MinValue and stores
                    ' that as a real date, not DBNull. A test with IsNull afterwards returns
                    ' False.
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.LCDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' NCD is a second Date column with the same unguarded getter as LCD. Reading it throws
            ''' on DBNull.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property NCD() As Date
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.NCDColumn),Date)
                End Get
                Set
                    ' A String argument is parsed to Date under Option Strict Off. Text that is
                    ' not a valid date throws InvalidCastException before the assignment.
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.NCDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' BndCalc_c is a Double column and is accessed as it stands, with no rounding or range
            ''' check in either accessor.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BndCalc_c() As Double
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.BndCalc_cColumn),Double)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.BndCalc_cColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ExFaceValue begins a run of Decimal columns, ExFaceValue, ExPreAcq, ExPreAcqSC,
            ''' PreAcqSC and TestValue, that all share the TIncome accessor pattern.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ExFaceValue() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.ExFaceValueColumn),Decimal)
                End Get
                Set
                    ' A Decimal keeps its scale when stored, so 100.00 and 100 compare equal but
                    ' format with different numbers of decimal places.
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.ExFaceValueColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ExPreAcq is read with CType to Decimal and throws InvalidCastException on DBNull.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ExPreAcq() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.ExPreAcqColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.ExPreAcqColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ExPreAcqSC and PreAcqSC are separate columns. Writing one leaves the other
            ''' unchanged.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ExPreAcqSC() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.ExPreAcqSCColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.ExPreAcqSCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' PreAcqSC has the same getter and setter as the other Decimal amounts on this row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PreAcqSC() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.PreAcqSCColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.PreAcqSCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' TestValue is a Decimal column, and its accessors follow the same pattern as TIncome.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TestValue() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.TestValueColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.TestValueColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' vaHedgeTagKey is a String column. Any lookup by this key is done elsewhere, because
            ''' the accessor only reads and writes the text.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property vaHedgeTagKey() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.vaHedgeTagKeyColumn),String)
                End Get
                Set
                    ' Case and surrounding spaces are kept as given, so "A1" and "a1 " are stored
                    ' as different keys.
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.vaHedgeTagKeyColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' iMultiEvtFlag is stored as an Integer, not a Boolean. Any non-zero value is kept
            ''' exactly as written.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property iMultiEvtFlag() As Integer
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.iMultiEvtFlagColumn),Integer)
                End Get
                Set
                    ' Passing a Boolean under Option Strict Off converts True to -1 and False to
                    ' 0, following Visual Basic rules.
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.iMultiEvtFlagColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' fPriceMultiple and fRefPrice are Double columns. A product of the two, computed by a
            ''' caller, carries binary rounding.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property fPriceMultiple() As Double
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.fPriceMultipleColumn),Double)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.fPriceMultipleColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' fRefPrice uses the unguarded Double getter, so a DBNull throws InvalidCastException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property fRefPrice() As Double
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.fRefPriceColumn),Double)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.fRefPriceColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' iDelta is a second Short column, with the same -32768 to 32767 range as qIntSector.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property iDelta() As Short
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.iDeltaColumn),Short)
                End Get
                Set
                    ' A Double argument is rounded before narrowing: 1.5 becomes 2, and 40000.0
                    ' throws OverflowException.
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.iDeltaColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ValFlag is an Integer column, and its value is returned unchanged with no mapping to
            ''' named states.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ValFlag() As Integer
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.ValFlagColumn),Integer)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.ValFlagColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Duration holds a Double, so it keeps any fractional part that is assigned.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Duration() As Double
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.DurationColumn),Double)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.DurationColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' MaturityProfit is a Decimal amount, and its accessors behave as TIncome's do.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MaturityProfit() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.MaturityProfitColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.MaturityProfitColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' FoFV is the only property in this row class whose getter catches a DBNull. A caller
            ''' can tell a missing FoFV from other failures by the StrongTypingException type.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FoFV() As Decimal
                Get
                    ' The Try block turns a DBNull read into a StrongTypingException that names
                    ' the column and the table. The original InvalidCastException is kept as the
                    ' inner exception.
                    Try 
                        ' When the value is present, the Decimal is returned straight from inside
                        ' the Try, and the Catch is skipped.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.FoFVColumn),Decimal)
                    Catch e As InvalidCastException
                        ' Only InvalidCastException is caught here, so other failures pass through
                        ' unchanged. One example is reading a row that has been deleted.
                        Throw New StrongTypingException("The value for column 'FoFV' in table 'pvLorvoVexPositionMstHstSelectCurrentUTFHold"& _ 
                                "ing' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The setter only takes a Decimal and so cannot store a null. SetFoFVNull is
                    ' the way to clear this column.
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.FoFVColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' This test reads UnitFaceValueColumn through the cached typed table. It works whether
            ''' or not the value is present, because it never converts the value.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsUnitFaceValueNull() As Boolean
                ' Returns True when the column holds DBNull. Test this before any read of the
                ' column that would otherwise throw.
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.UnitFaceValueColumn)
            End Function
            
            ''' <summary>
            ''' If the column does not allow DBNull, this assignment throws NoNullAllowedException
            ''' and the old value is kept.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetUnitFaceValueNull()
                ' Convert.DBNull is the same value as DBNull.Value. Writing it clears the column
                ' and raises the same change events as any other assignment, after which
                ' IsUnitFaceValueNull returns True.
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.UnitFaceValueColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' IsFoFVNull and SetFoFVNull make up the null-handling pair for the FoFV column.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsFoFVNull() As Boolean
                ' Test this before reading FoFV to avoid the StrongTypingException that its getter
                ' raises on DBNull.
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.FoFVColumn)
            End Function
            
            ''' <summary>
            ''' On a row that was Unchanged, this marks the row Modified. Clearing the value
            ''' therefore counts as a pending change, just as a normal assignment does.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetFoFVNull()
                ' After this call IsFoFVNull returns True, and the FoFV getter throws until a
                ' value is assigned again.
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.FoFVColumn) = System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class sp_UpdateAccTypeRow
            Inherits DataRow
            
            ''' <summary>
            ''' This is the row type for sp_UpdateAccType results. It exposes no typed columns, so
            ''' any values have to be read through the base DataRow indexer.
            ''' </summary>
            Private tablesp_UpdateAccType As sp_UpdateAccTypeDataTable
            
            ''' <summary>
            ''' The constructor is Friend, so code outside this assembly cannot create rows
            ''' directly. They come from the table's row-building methods, which supply the
            ''' DataRowBuilder.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As DataRowBuilder)
                ' The base constructor must run first, because it attaches the row to the table
                ' that the next line reads.
                MyBase.New(rb)
                ' The typed table is cached once so the accessors do not cast Me.Table on every
                ' read. The cast throws InvalidCastException if the builder belongs to a table of
                ' another type.
                Me.tablesp_UpdateAccType = CType(Me.Table,sp_UpdateAccTypeDataTable)
            End Sub
            
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class sp_EodPriceCheckDLNRow
            Inherits DataRow
            
            ''' <summary>
            ''' This constructor has the same shape as sp_UpdateAccTypeRow's. The base constructor
            ''' binds the row to its table, and the typed table is cached afterwards.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As DataRowBuilder)
                ' The DataRowBuilder belongs to the table that is creating the row, so Me.Table is
                ' set once this call returns.
                MyBase.New(rb)
                ' Every property below finds its column through this typed table reference.
                Me.tablesp_EodPriceCheckDLN = CType(Me.Table,sp_EodPriceCheckDLNDataTable)
            End Sub
            
            ''' <summary>
            ''' qStockCode is a String column read through the cached sp_EodPriceCheckDLN table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qStockCode() As String
                Get
                    ' qStockCode has no Try block, so a DBNull code throws a bare
                    ' InvalidCastException rather than a StrongTypingException.
                    Return CType(Me(Me.tablesp_EodPriceCheckDLN.qStockCodeColumn),String)
                End Get
                Set
                    ' Like the other String setters, this one stores the given text without
                    ' trimming or case changes.
                    Me(Me.tablesp_EodPriceCheckDLN.qStockCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' BNDSource is an Integer column whose getter converts a DBNull read into a
            ''' StrongTypingException naming the column and the table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BNDSource() As Integer
                Get
                    ' The InvalidCastException thrown from inside the Try is the only error turned
                    ' into StrongTypingException here. A deleted row still raises its own
                    ' exception.
                    Try 
                        ' A missing source surfaces as a StrongTypingException. Test the column
                        ' with IsNull first when a row may have no source.
                        Return CType(Me(Me.tablesp_EodPriceCheckDLN.BNDSourceColumn),Integer)
                    Catch e As InvalidCastException
                        ' The original exception is passed as the inner exception, so its stack
                        ' trace stays available to the caller.
                        Throw New StrongTypingException("The value for column 'BNDSource' in table 'sp_EodPriceCheckDLN' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_EodPriceCheckDLN.BNDSourceColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' PassFlag is an Integer column with the same guarded getter as BNDSource.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PassFlag() As Integer
                Get
                    Try 
                        ' A DBNull flag throws here instead of reading as 0. A row with no stored
                        ' check result is therefore never reported as holding a value.
                        Return CType(Me(Me.tablesp_EodPriceCheckDLN.PassFlagColumn),Integer)
                    Catch e As InvalidCastException
                        ' The message names PassFlag and sp_EodPriceCheckDLN, which tells this
                        ' failure apart from the one BNDSource raises.
                        Throw New StrongTypingException("The value for column 'PassFlag' in table 'sp_EodPriceCheckDLN' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' A Double argument is rounded to Integer by banker's rounding before the
                    ' assignment, so 0.5 is stored as 0.
                    Me(Me.tablesp_EodPriceCheckDLN.PassFlagColumn) = value
                End Set
            End Property
            
        End Class
        
    End Class
    
End Namespace
