Namespace RenvaNor
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class pvLorvoVexPositionMstHstGetBndHoldingSelectRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' DebuggerNonUserCode makes the debugger step over these accessors when Just My Code is
        ''' on. A cast failure inside a getter then appears to come from the calling line.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LastMarketValue() As Decimal
            Get
                ' The cast needs a stored value. If the column holds DBNull, CType throws
                ' InvalidCastException, so callers must test the column for DBNull before reading.
                ' This applies to every getter in this row, String ones included, because Visual
                ' Basic will not convert DBNull to String either.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.LastMarketValueColumn),Decimal)
            End Get
            Set
                ' Writing through the indexer raises the table's ColumnChanging and ColumnChanged
                ' events. On an unchanged row it also moves RowState to Modified, even when the
                ' same value is written back, so a later update sees the row as changed.
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.LastMarketValueColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ExchgRate is one of this row's Double properties. Each one boxes the value into the
        ''' object indexer on write and unboxes it with CType on read, so the stored Double comes
        ''' back unchanged. To keep an amount exact, convert the rate first: CDec(3.5) is exactly
        ''' 3.5, and CDec on any Double rounds to about 15 significant digits.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExchgRate() As Double
            Get
                ' This rate is a Double while the amounts are Decimal. Multiplying a Decimal by it
                ' gives a Double in Visual Basic, so the result loses Decimal's exact base-ten
                ' digits; for example, 0.1 has no exact Double form.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.ExchgRateColumn),Double)
            End Get
            Set
                ' NaN and both infinities are valid Doubles, so this setter stores them without
                ' complaint. A Decimal amount multiplied by such a rate gives NaN or infinity as a
                ' Double, and converting that product back with CDec throws OverflowException.
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.ExchgRateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal holds 28 to 29 significant digits, up to about 7.9 times ten to the 28th. A
        ''' Double outside that range throws OverflowException when it is converted to Decimal, and
        ''' that happens in the caller before this setter receives a value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnrealisedGainsStock() As Decimal
            Get
                ' CType on an Object converts rather than unboxes. A stored value of another
                ' numeric type is therefore turned into Decimal, not rejected, and the same holds
                ' for the Double, Short and Integer getters.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.UnrealisedGainsStockColumn),Decimal)
            End Get
            Set
                ' The indexer converts the assigned value to the column's DataType. If that
                ' conversion fails, the row throws ArgumentException and keeps its old value.
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.UnrealisedGainsStockColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DRGainsStock() As String
            Get
                ' The debit account string is read and written on its own. Nothing in this row
                ' ties it to UnrealisedGainsStock or to CRGainsStock, so setting the amount leaves
                ' both account columns as they were.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.DRGainsStockColumn),String)
            End Get
            Set
                ' A string setter stores its value exactly as given, with leading and trailing
                ' spaces kept. An account code saved as "A " therefore compares False with "A"
                ' under Visual Basic's "=", because spaces are never ignored in that comparison.
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.DRGainsStockColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRGainsStock() As String
            Get
                ' CType from an Object holding a String returns that string unchanged. If the
                ' column holds a number instead, the number is converted to its text form rather
                ' than rejected, so boxed Integer 5 reads back as "5".
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.CRGainsStockColumn),String)
            End Get
            Set
                ' Inside BeginEdit, a write goes to the row's proposed version and constraint
                ' checks wait until EndEdit. Outside an edit, each assignment opens and closes its
                ' own edit, so every single write is checked at once.
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.CRGainsStockColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' UnrealisedGainsExchg and UnrealisedGainsStock are separate columns, and no member of
        ''' this row adds them. A caller that needs the total must add the two itself. Because both
        ''' are Decimal the sum stays exact, so 0.10 plus 0.20 gives exactly 0.30.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnrealisedGainsExchg() As Decimal
            Get
                ' The indexer reads the row's default version. During an open edit that is the
                ' proposed value, otherwise the current one, and after RejectChanges it is the
                ' last accepted value. Reading any column of a deleted row throws
                ' DeletedRowInaccessibleException.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.UnrealisedGainsExchgColumn),Decimal)
            End Get
            Set
                ' Writing to a deleted row throws DeletedRowInaccessibleException, just as reading
                ' does. A detached row that was never added to its table can still be written, and
                ' those writes do not raise a RowChanged for the table's rows collection.
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.UnrealisedGainsExchgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DRGainsExchg() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.DRGainsExchgColumn),String)
            End Get
            Set
                ' Assigning an empty string stores that empty string. It is distinct from DBNull,
                ' so it reads back through the getter without error, and a DBNull check on the
                ' column does not flag it as missing.
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.DRGainsExchgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRGainsExchg() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.CRGainsExchgColumn),String)
            End Get
            Set
                ' Each CR setter is independent of the DR setter above it. Writing one account
                ' leaves the other's value and version untouched, so a rollback through
                ' RejectChanges restores both to whatever they held at the last AcceptChanges.
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.CRGainsExchgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValGains() As Decimal
            Get
                ' Stored as Decimal, so sums of this field across rows keep exact cents. Mixing it
                ' with the Double fields such as Ratio or CheckValReturn gives a Double result.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.ValGainsColumn),Decimal)
            End Get
            Set
                ' With Option Strict Off, a Double assigned here is narrowed to Decimal
                ' implicitly. With Option Strict On the caller must write CDec. In either case
                ' CDec(0.1) gives the Decimal 0.1, because the conversion rounds to about 15
                ' significant digits.
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.ValGainsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CheckValReturn() As Double
            Get
                ' A Double getter returns NaN unchanged. In Visual Basic NaN = NaN is False, so an
                ' equality test against a stored NaN never succeeds, and Double.IsNaN is the check
                ' that detects it.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.CheckValReturnColumn),Double)
            End Get
            Set
                ' Decimal to Double is a widening conversion in Visual Basic, so a Decimal amount
                ' can be assigned here without a cast even under Option Strict On. Digits beyond
                ' about 15 to 16 significant places are lost in that conversion.
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.CheckValReturnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Ratio() As Double
            Get
                ' Stored as Double. A ratio compared against a threshold can miss by a rounding
                ' step, for example 0.1 + 0.2 is not exactly 0.3 as a Double.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.RatioColumn),Double)
            End Get
            Set
                ' Decimal division by zero throws DivideByZeroException, but Double division by
                ' zero gives infinity or NaN. A Double value computed from a zero denominator can
                ' therefore be stored here without any error.
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.RatioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PriceCurr() As Double
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.PriceCurrColumn),Double)
            End Get
            Set
                ' The setter does no rounding or range check, so a negative or zero price is
                ' stored exactly as given. Any limit on prices must be applied by the code that
                ' assigns them.
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.PriceCurrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PurchaseYTM() As Double
            Get
                ' Stored as Double, separate from ValueYTM. The two yields are read and written
                ' independently, and nothing here derives one from the other.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.PurchaseYTMColumn),Double)
            End Get
            Set
                ' Nothing in this setter scales or checks the value, so both 5 and 0.05 are
                ' accepted as they are. Code that reads this field must agree with the code that
                ' writes it on which form is used.
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.PurchaseYTMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValueYTM() As Double
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.ValueYTMColumn),Double)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.ValueYTMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccruedInterest() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.AccruedInterestColumn),Decimal)
            End Get
            Set
                ' Decimal setters accept zero and negative values, and this row enforces no sign
                ' rule. A negative amount is stored as it stands, with its DR and CR account
                ' columns unchanged.
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.AccruedInterestColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DRAccruedInt() As String
            Get
                ' As with the other DR and CR pairs, debit and credit are separate columns.
                ' Nothing here checks that they differ or that either is set when AccruedInterest
                ' is not zero.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.DRAccruedIntColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.DRAccruedIntColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRAccruedInt() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.CRAccruedIntColumn),String)
            End Get
            Set
                ' The account string is stored without trimming or case folding. "ab" and "AB" are
                ' different values under a binary comparison, and an Option Compare Text module
                ' treats them as equal.
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.CRAccruedIntColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AmortAccreation() As Decimal
            Get
                ' Decimal arithmetic that leaves the Decimal range throws OverflowException
                ' instead of wrapping around. Summing this field over many rows, for example
                ' Decimal.MaxValue plus 1, stops with that exception rather than returning a wrong
                ' total.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.AmortAccreationColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.AmortAccreationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DRAmortAccre() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.DRAmortAccreColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.DRAmortAccreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRAmortAccre() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.CRAmortAccreColumn),String)
            End Get
            Set
                ' In a DataTable, ColumnChanging hands this write to any handler as a
                ' ProposedValue that the handler may replace. The value finally stored can
                ' therefore differ from the one passed to the setter.
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.CRAmortAccreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Diminution() As Decimal
            Get
                ' A Decimal keeps the scale it was given. The values 1.50 and 1.5 compare equal,
                ' but ToString prints "1.50" and "1.5", so formatted output of this field can
                ' differ between rows that hold equal amounts.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.DiminutionColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.DiminutionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DRDiminution() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.DRDiminutionColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.DRDiminutionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRDiminution() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.CRDiminutionColumn),String)
            End Get
            Set
                ' The DR and CR columns for Diminution are written one at a time. Between the two
                ' assignments the row holds a new value in one and the old value in the other, and
                ' ColumnChanged fires after each write.
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.CRDiminutionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qBankAccNo() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.qBankAccNoColumn),String)
            End Get
            Set
                ' Because the column is a String, leading zeros in a number-like code are kept. A
                ' code of "007" stays "007", whereas the same code in a numeric column would
                ' become 7.
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.qBankAccNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qIntSector() As Short
            Get
                ' Short holds -32768 to 32767. An Integer sector code outside that range overflows
                ' in the caller's conversion before it reaches this setter.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.qIntSectorColumn),Short)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.qIntSectorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qRank() As Double
            Get
                ' The value is a Double, so fractional values such as 2.5 are stored as given.
                ' Nothing in this row forces the value to be a whole number or unique across rows.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.qRankColumn),Double)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.qRankColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Board() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.BoardColumn),String)
            End Get
            Set
                ' Like the other String setters, this one stores the text as given, and the row
                ' carries no list of allowed values to check it against.
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.BoardColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CloseCycle() As Integer
            Get
                ' Both CloseCycle and StockCycle are Integers set independently. Nothing in this
                ' row keeps them equal or ordered.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.CloseCycleColumn),Integer)
            End Get
            Set
                ' Integer holds -2,147,483,648 to 2,147,483,647. A Long above that range passed
                ' through CInt in the caller throws OverflowException before this setter runs.
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.CloseCycleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LCD() As Date
            Get
                ' Date is a value type, so a missing coupon date cannot come back as Nothing. It
                ' has to be caught as DBNull on the column before this getter runs, or the read
                ' throws.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.LCDColumn),Date)
            End Get
            Set
                ' Date values compare by their full date and time. Two values on the same day with
                ' different times are unequal, so comparing their .Date parts is needed when only
                ' the day matters.
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.LCDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NCD() As Date
            Get
                ' Like LCD, this needs a stored date. Nothing here checks that NCD falls after
                ' LCD, so callers that compute a coupon period from the two must handle any order.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.NCDColumn),Date)
            End Get
            Set
                ' Subtracting LCD from NCD gives a TimeSpan. Its Days is negative when NCD
                ' precedes LCD and zero when the two days match, and a caller that divides by that
                ' count of days must handle both cases.
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.NCDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BndCalc_c() As Double
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.BndCalc_cColumn),Double)
            End Get
            Set
                ' The setter stores any Double, including zero and NaN. The row neither computes
                ' this field nor links it to the other Double fields, so it changes only when a
                ' caller writes it.
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.BndCalc_cColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExFaceValue() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.ExFaceValueColumn),Decimal)
            End Get
            Set
                ' ExFaceValue is a Decimal column set on its own. Nothing in this row recalculates
                ' it from IssuedSize, PriceCurr or ExchgRate when those change.
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.ExFaceValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExPreAcq() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.ExPreAcqColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.ExPreAcqColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExPreAcqSC() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.ExPreAcqSCColumn),Decimal)
            End Get
            Set
                ' ExPreAcq, ExPreAcqSC and PreAcqSC are three separate Decimal columns. No member
                ' here derives any of them from another or from ExchgRate, so each must be written
                ' explicitly.
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.ExPreAcqSCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PreAcqSC() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.PreAcqSCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.PreAcqSCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TestValue() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.TestValueColumn),Decimal)
            End Get
            Set
                ' Like every Decimal column here, TestValue is stored exactly. A comparison with
                ' another Decimal is exact, unlike a comparison with a Double field.
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.TestValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                ' A non-null date is required here as well. The Date value is passed to the
                ' indexer unchanged, with no time-of-day trimming.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.KeyInDateColumn),Date)
            End Get
            Set
                ' In Visual Basic, Nothing assigned to a Date becomes Date.MinValue. That is a
                ' real Date, so this setter writes it as a value rather than DBNull, and it later
                ' reads back without error.
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.KeyInByColumn),String)
            End Get
            Set
                ' The text is stored as given. Nothing here fills this column in on its own when
                ' KeyInDate or any other field is written.
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.KeyInByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qBndLink() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.qBndLinkColumn),String)
            End Get
            Set
                ' The setter writes only this row. Other rows in the same table that share this
                ' value are not updated, so changing it does not carry over to any other row.
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.qBndLinkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ISINCode() As String
            Get
                ' Any string is stored as given. No ISIN length or format check happens in this
                ' row.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.ISINCodeColumn),String)
            End Get
            Set
                ' The getter adds no format check, but a DataTable enforces a String column's
                ' MaxLength. If one is set on this column, a longer value throws ArgumentException
                ' and the row keeps its old text.
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.ISINCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qAssetClass() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.qAssetClassColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.qAssetClassColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockName() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.StockNameColumn),String)
            End Get
            Set
                ' The name is stored exactly as assigned, and the row does not trim it or compare
                ' it with Description.
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.StockNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Description() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.DescriptionColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qIssuerCode() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.qIssuerCodeColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.qIssuerCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IssuedSize() As Double
            Get
                ' Stored as Double while ExFaceValue is Decimal. Comparing the two requires a
                ' conversion in the caller, and very large issue sizes keep only about 15 to 16
                ' significant digits.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.IssuedSizeColumn),Double)
            End Get
            Set
                ' Double holds values far beyond Decimal's largest, so widening a Decimal into
                ' this column never overflows. Only the reverse conversion, Double to Decimal, can
                ' throw OverflowException.
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.IssuedSizeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qAssetAccType() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.qAssetAccTypeColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.qAssetAccTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockCurrency() As String
            Get
                ' The currency string is kept separately from ExchgRate. Nothing in this row
                ' checks that the stored rate matches the stored currency, or changes either one
                ' when the other is written.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.StockCurrencyColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.StockCurrencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCountryID() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.qCountryIDColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.qCountryIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Inactive() As Short
            Get
                ' Any Short is accepted. Nothing in this row limits the flag to 0 and 1, so a test
                ' written as "= 1" treats every other value, for example 2, the same as 0.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.InactiveColumn),Short)
            End Get
            Set
                ' In Visual Basic CShort(True) is -1, not 1. A Boolean converted into this flag
                ' therefore stores -1, and a test written as "= 1" reads it as not set.
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.InactiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockCycle() As Integer
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.StockCycleColumn),Integer)
            End Get
            Set
                ' StockCycle is written on its own. Changing it does not change CloseCycle, and
                ' neither field limits which Integer values may be stored.
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.StockCycleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LowCostMV() As Integer
            Get
                ' This value is an Integer, not a Decimal, so any fraction is gone by the time it
                ' is stored. Converting a Double with CInt rounds half to even, so 2.5 becomes 2
                ' and 3.5 becomes 4.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.LowCostMVColumn),Integer)
            End Get
            Set
                ' CInt on a Double above 2,147,483,647 throws OverflowException in the caller. A
                ' market value that large never reaches this Integer setter.
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.LowCostMVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ListedFlag() As Short
            Get
                ' Like Inactive, this flag takes any Short value, from -32768 to 32767, with no
                ' check that it is 0 or 1.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.ListedFlagColumn),Short)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.ListedFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IslamicFlag() As Short
            Get
                ' This flag is a Short with no range check, the same as ListedFlag.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.IslamicFlagColumn),Short)
            End Get
            Set
                ' A flag stored here is read back as a Short, so combining it with a Boolean needs
                ' a conversion in the caller. Any non-zero Short converted with CBool becomes
                ' True.
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.IslamicFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BndSecqRank() As Double
            Get
                ' BndSecqRank and qRank are separate Double columns. No member of this row copies
                ' one into the other or keeps them in step.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.BndSecqRankColumn),Double)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.BndSecqRankColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RatingAgency() As String
            Get
                ' Any string is stored, including an empty one. This row does not check the agency
                ' against a list.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.RatingAgencyColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.RatingAgencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SingleIssue() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.SingleIssueColumn),String)
            End Get
            Set
                ' As with every setter in this row, only this column of this row changes. Rows
                ' elsewhere in the data set that hold the same ISINCode or qBndLink are left as
                ' they were.
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.SingleIssueColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
