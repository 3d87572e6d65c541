Namespace RS_WelneRio
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class pvLorvoVexPositionMstExtHstRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Hand edits in this file are lost when the service reference is regenerated, so put
            ''' added members in a separate file for this partial class. DebuggerNonUserCode makes
            ''' the debugger step over these accessors under Just My Code, so an exception raised
            ''' inside one is reported at the caller's line.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MarketValueFC() As Decimal
                Get
                    ' The indexer returns the Default version of the cell. That is the proposed
                    ' value while the row is inside BeginEdit, and the current value otherwise.
                    ' Decimal has no null, so a DBNull cell makes this CType throw
                    ' InvalidCastException; compare the cell with DBNull.Value before reading. On
                    ' a deleted row the read throws DeletedRowInaccessibleException.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.MarketValueFCColumn),Decimal)
                End Get
                Set
                    ' Each set raises the table's ColumnChanging and ColumnChanged events, and an
                    ' exception thrown by a handler comes out of this setter. Passing Nothing here
                    ' stores 0, not an empty cell, because Nothing converts to the Decimal default
                    ' before the call. To clear the cell, assign DBNull.Value through the row
                    ' indexer with this column.
                    Me(Me.tablepvLorvoVexPositionMstExtHst.MarketValueFCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' RefMarketValueFC has its own cell, separate from MarketValueFC. Setting one never
            ''' updates the other, so code that keeps the two in step must assign both. Each getter
            ''' and setter in this class reads or writes only its own column. No property here
            ''' derives a value from another.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property RefMarketValueFC() As Decimal
                Get
                    ' The indexer is given the DataColumn object held by the table, not a column
                    ' name, so no name lookup happens on each read. If that column object belonged
                    ' to a different table, the indexer would throw ArgumentException instead of
                    ' returning a value.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.RefMarketValueFCColumn),Decimal)
                End Get
                Set
                    ' When this set succeeds on an Unchanged row, RowState becomes Modified. The
                    ' earlier amount stays readable through the indexer with
                    ' DataRowVersion.Original until AcceptChanges or RejectChanges runs. An Added
                    ' row has no Original version, and asking for it throws
                    ' VersionNotFoundException.
                    Me(Me.tablepvLorvoVexPositionMstExtHst.RefMarketValueFCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal stores base-ten digits, 28 to 29 of them, so an amount such as 10.05 is held
            ''' exactly. A running total of such cells loses nothing until it passes about 7.9E28.
            ''' Past that point addition throws OverflowException instead of rounding.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property LastMarketValue() As Decimal
                Get
                    ' CType from Object to Decimal is VB's runtime conversion, not a bare unbox. A
                    ' boxed Decimal comes back unchanged, and other boxed numeric types are
                    ' converted rather than rejected.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.LastMarketValueColumn),Decimal)
                End Get
                Set
                    ' If an amount is rounded to cents before this set, note that Math.Round uses
                    ' banker's rounding by default. Math.Round(2.345D, 2) gives 2.34 and
                    ' Math.Round(2.355D, 2) gives 2.36. Pass MidpointRounding.AwayFromZero to get
                    ' 2.35 from the first.
                    Me(Me.tablepvLorvoVexPositionMstExtHst.LastMarketValueColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Rates, yields, prices and ratios in this row are Double, which is binary floating
            ''' point, while amounts are Decimal. In VB, Decimal times Double gives Double, so
            ''' MarketValueFC * ExchgRate comes back as Double. Convert the rate with CDec first if
            ''' the result must stay Decimal. For example, 0.1 + 0.2 is 0.30000000000000004 as
            ''' Double but exactly 0.3 as Decimal.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ExchgRate() As Double
                Get
                    ' A DBNull cell throws InvalidCastException here, as it does for the Decimal
                    ' reads. Rates that come out of arithmetic seldom match bit for bit, so
                    ' compare two of them with a tolerance rather than with =.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.ExchgRateColumn),Double)
                End Get
                Set
                    ' The setter stores a Double exactly as given, including NaN or Infinity.
                    ' Dividing a Double by a zero Double produces one of these, not an exception.
                    ' A later CDec of such a rate, or of a product made from it, throws
                    ' OverflowException.
                    Me(Me.tablepvLorvoVexPositionMstExtHst.ExchgRateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' UnrealisedGainsStock and TUnrealisedGainsStock are two independent cells. Writing
            ''' one leaves the other as it was, and nothing in this class adds them up or checks one
            ''' against the other.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UnrealisedGainsStock() As Decimal
                Get
                    ' Decimal keeps the scale it was given. So 1.50D and 1.5D compare equal with
                    ' =, yet ToString shows "1.50" and "1.5". A value read back here formats with
                    ' whatever scale was stored.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.UnrealisedGainsStockColumn),Decimal)
                End Get
                Set
                    ' A ColumnChanging handler can replace e.ProposedValue, so the stored amount
                    ' may differ from the one passed in. Read the property back if the caller
                    ' needs the value that was actually kept.
                    Me(Me.tablepvLorvoVexPositionMstExtHst.UnrealisedGainsStockColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' A DBNull cell throws InvalidCastException here too; CType does not turn DBNull into
            ''' Nothing or an empty string. Test the cell against DBNull.Value first whenever the
            ''' column may be empty.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DRGainsStock() As String
                Get
                    ' VB's = operator treats Nothing and "" as equal, but String.Equals(Nothing,
                    ' "") is False. Choose the comparison on purpose when testing a value read
                    ' from this property.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.DRGainsStockColumn),String)
                End Get
                Set
                    ' The setter stores the string as passed, with any leading or trailing spaces,
                    ' so "X " and "X" are different values here. No trimming or case folding
                    ' happens on this path.
                    Me(Me.tablepvLorvoVexPositionMstExtHst.DRGainsStockColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' This cell is separate from DRGainsStock, and outside an edit each set commits on its
            ''' own. To change both together, call BeginEdit before the two sets and EndEdit after.
            ''' RowChanging and RowChanged then fire once at EndEdit, and CancelEdit restores both
            ''' cells.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CRGainsStock() As String
                Get
                    ' A VB = comparison of strings follows Option Compare, which is Binary unless
                    ' the calling file sets Text. Under Binary, "abc" = "ABC" is False, so values
                    ' that differ only in case do not match.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.CRGainsStockColumn),String)
                End Get
                Set
                    ' Assigning an equal string still goes through the full set path, with its
                    ' events and row-state change. Callers that want to skip no-op writes must
                    ' compare the values first.
                    Me(Me.tablepvLorvoVexPositionMstExtHst.CRGainsStockColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Inside BeginEdit, this getter returns the value just set. To compare with the value
            ''' from before the edit, read the indexer with DataRowVersion.Current. That version
            ''' keeps the committed value until EndEdit.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UnrealisedGainsExchg() As Decimal
                Get
                    ' A negative amount comes back as stored, sign included. This class applies no
                    ' sign convention and no absolute value to any of its cells.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.UnrealisedGainsExchgColumn),Decimal)
                End Get
                Set
                    ' A Decimal argument is boxed into the indexer's Object parameter. No rounding
                    ' or scaling happens on the way in, so 12.345 stays 12.345 whatever precision
                    ' the figures elsewhere are shown with.
                    Me(Me.tablepvLorvoVexPositionMstExtHst.UnrealisedGainsExchgColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' DRGainsExchg and CRGainsExchg are two separate string cells, like the stock pair
            ''' above. This class never checks that both are set, or that they differ.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DRGainsExchg() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.DRGainsExchgColumn),String)
                End Get
                Set
                    ' Each set on its own, outside BeginEdit, is a separate change with its own
                    ' row events. Only an open edit turns a DR write and a CR write into one
                    ' change.
                    Me(Me.tablepvLorvoVexPositionMstExtHst.DRGainsExchgColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Nothing in this class ties CRGainsExchg to UnrealisedGainsExchg. An amount can be
            ''' set while its string cells stay empty, and the reverse is also possible.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CRGainsExchg() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.CRGainsExchgColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstExtHst.CRGainsExchgColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' TIncome is read straight from its cell. It is not summed from IncomeColumn-style
            ''' cells in this row or from other rows, so any total must be computed and assigned by
            ''' the caller.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TIncome() As Decimal
                Get
                    ' Like every Decimal getter here, this read throws InvalidCastException on an
                    ' empty cell. Code that totals many rows should skip or replace empty cells
                    ' before the sum, or the whole loop stops at the first one.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.TIncomeColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstExtHst.TIncomeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' TRealisedGain and TRealisedGainFX are stored separately. Their sum exists only if a
            ''' caller computes it, for example 120.50 + -20.25 = 100.25 exactly in Decimal.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TRealisedGain() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.TRealisedGainColumn),Decimal)
                End Get
                Set
                    ' Decimal subtraction and addition are exact within range. For example,
                    ' 100.10D - 0.20D gives exactly 99.90, so a difference stored here has no
                    ' binary rounding residue.
                    Me(Me.tablepvLorvoVexPositionMstExtHst.TRealisedGainColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TRealisedGainFX() As Decimal
                Get
                    ' The getter has no fallback value. An empty TRealisedGainFX cell does not
                    ' read as zero, unlike a zero written earlier through the setter.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.TRealisedGainFXColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstExtHst.TRealisedGainFXColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' TUnrealisedGainsStock is independent of UnrealisedGainsStock. Setting one leaves the
            ''' other unchanged.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TUnrealisedGainsStock() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.TUnrealisedGainsStockColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstExtHst.TUnrealisedGainsStockColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' TUnrealisedGainsExchg follows the same rule as its stock counterpart. It is only
            ''' read and written here, never derived.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TUnrealisedGainsExchg() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.TUnrealisedGainsExchgColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstExtHst.TUnrealisedGainsExchgColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ValGains is a plain Decimal cell. This class computes nothing into it from the gain,
            ''' income or value fields.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ValGains() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.ValGainsColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstExtHst.ValGainsColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' CheckValReturn is Double, so products are inexact. For example, 1.1 * 3 gives
            ''' 3.3000000000000003, not 3.3. A check against an expected return needs a tolerance.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CheckValReturn() As Double
                Get
                    ' An empty cell throws here as well. A Double cell that holds NaN reads back
                    ' without error, and NaN = NaN is False, so test with Double.IsNaN.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.CheckValReturnColumn),Double)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstExtHst.CheckValReturnColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Ratio accepts whatever the caller computed. With Double operands, 5.0 / 0.0 gives
            ''' Infinity and 0.0 / 0.0 gives NaN, with no exception. Decimal division by zero does
            ''' throw DivideByZeroException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Ratio() As Double
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.RatioColumn),Double)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstExtHst.RatioColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Converting PriceCurr to Decimal with CDec keeps at most 15 significant digits.
            ''' CDec(1.2345678901234567) gives 1.23456789012346, so digits beyond that are gone once
            ''' a price is turned into an amount.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PriceCurr() As Double
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.PriceCurrColumn),Double)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstExtHst.PriceCurrColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' PurchaseYTM and ValueYTM are separate Double cells. Nothing here relates one to the
            ''' other or limits their range.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PurchaseYTM() As Double
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.PurchaseYTMColumn),Double)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstExtHst.PurchaseYTMColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Comparing two yields with = needs bit-for-bit equality. A small tolerance such as
            ''' Math.Abs(a - b) &lt; 1E-9 is the usual test.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ValueYTM() As Double
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.ValueYTMColumn),Double)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstExtHst.ValueYTMColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' AccruedInterest is an amount cell of its own. It is not worked out from dates, rates
            ''' or face values anywhere in this class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AccruedInterest() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.AccruedInterestColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstExtHst.AccruedInterestColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' DRAccruedInt and CRAccruedInt pair with AccruedInterest only by name. The row keeps
            ''' no link between the three cells.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DRAccruedInt() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.DRAccruedIntColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstExtHst.DRAccruedIntColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CRAccruedInt() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.CRAccruedIntColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstExtHst.CRAccruedIntColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' AmortAccreation keeps its name exactly as the column declares it. Renaming the
            ''' property would break callers that use this name.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AmortAccreation() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.AmortAccreationColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstExtHst.AmortAccreationColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' DRAmortAccre and CRAmortAccre are separate strings. Set them together inside one
            ''' edit if a reader must never see only one of them changed.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DRAmortAccre() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.DRAmortAccreColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstExtHst.DRAmortAccreColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CRAmortAccre() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.CRAmortAccreColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstExtHst.CRAmortAccreColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Diminution is stored as given. A positive or negative amount both pass through the
            ''' setter unchanged.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Diminution() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.DiminutionColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstExtHst.DiminutionColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The DR and CR strings for Diminution have no checks on them in this class. An empty
            ''' string is accepted as a value, which is not the same as an empty cell.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DRDiminution() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.DRDiminutionColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstExtHst.DRDiminutionColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CRDiminution() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.CRDiminutionColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstExtHst.CRDiminutionColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' qBankAccNo is a String, so leading zeros survive. Converting it with CInt would lose
            ''' them: CInt("007") gives 7.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qBankAccNo() As String
                Get
                    ' String reads return the stored text unchanged, with no trimming, padding or
                    ' case change.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.qBankAccNoColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstExtHst.qBankAccNoColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Short holds -32768 to 32767. A caller with an Integer must convert it, and
            ''' CShort(40000) throws OverflowException rather than wrapping. Arithmetic on two Short
            ''' values is also checked: 32767 + 1 throws instead of giving -32768.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qIntSector() As Short
                Get
                    ' CShort on a fraction rounds half to even. CShort(2.5) gives 2 and
                    ' CShort(3.5) gives 4, so a Double worked out by the caller may not land where
                    ' plain rounding would put it.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.qIntSectorColumn),Short)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstExtHst.qIntSectorColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' qRank is a Double. Double.CompareTo places NaN before every number, so sorting rows
            ''' by this value puts NaN cells first rather than last.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qRank() As Double
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.qRankColumn),Double)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstExtHst.qRankColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Board is free text as far as this class is concerned. The setter does not check it
            ''' against any list.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Board() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.BoardColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstExtHst.BoardColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' CloseCycle is an Integer, from -2147483648 to 2147483647. CInt(2.5) gives 2 because
            ''' of round-half-to-even. Integer.MaxValue + 1 throws OverflowException while VB's
            ''' default overflow checks are on.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CloseCycle() As Integer
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.CloseCycleColumn),Integer)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstExtHst.CloseCycleColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Date is a value type, so an empty cell cannot come back as Nothing, and the DBNull
            ''' cast throws InvalidCastException. Passing Nothing to this setter stores the default
            ''' Date value rather than clearing the cell. A later reader cannot tell that value from
            ''' a real one unless it checks for it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property LCD() As Date
                Get
                    ' The Date read here also carries a time of day. Comparing two such values
                    ' with = compares the time too, so use .Date when only the day matters.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.LCDColumn),Date)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstExtHst.LCDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' NCD - LCD gives a TimeSpan, and its Days property counts whole days only. A 36-hour
            ''' gap gives 1, so a count of calendar days needs the .Date parts of both values.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property NCD() As Date
                Get
                    ' Date holds no time-zone offset. Whether a value is local or UTC depends on
                    ' the code that assigned it, and this getter returns it as stored.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.NCDColumn),Date)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstExtHst.NCDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' BndCalc_c is an ordinary Double accessor. Its cell is read and written like the
            ''' others, with no calculation here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BndCalc_c() As Double
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.BndCalc_cColumn),Double)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstExtHst.BndCalc_cColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ExFaceValue, ExPreAcq, ExPreAcqSC and PreAcqSC are four independent Decimal cells.
            ''' This class derives none of them from another.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ExFaceValue() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.ExFaceValueColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstExtHst.ExFaceValueColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ExPreAcq() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.ExPreAcqColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstExtHst.ExPreAcqColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ExPreAcqSC and PreAcqSC share no storage. Writing one leaves the other alone.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ExPreAcqSC() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.ExPreAcqSCColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstExtHst.ExPreAcqSCColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PreAcqSC() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.PreAcqSCColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstExtHst.PreAcqSCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' TestValue behaves like the other Decimal accessors. An empty cell throws on read,
            ''' and Nothing stores 0 on write.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TestValue() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.TestValueColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstExtHst.TestValueColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' vaHedgeTagKey is compared as stored text. With Binary comparison, trailing spaces or
            ''' a different case make two keys unequal.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property vaHedgeTagKey() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.vaHedgeTagKeyColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstExtHst.vaHedgeTagKeyColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' iMultiEvtFlag accepts any Integer. No range or set of allowed values is enforced
            ''' here, so 0, 1 and any other number are all stored.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property iMultiEvtFlag() As Integer
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.iMultiEvtFlagColumn),Integer)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstExtHst.iMultiEvtFlagColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' fPriceMultiple and fRefPrice are both Double, so their product is Double and carries
            ''' binary rounding. Convert each with CDec before multiplying when the result must be
            ''' an exact Decimal.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property fPriceMultiple() As Double
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.fPriceMultipleColumn),Double)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstExtHst.fPriceMultipleColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property fRefPrice() As Double
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.fRefPriceColumn),Double)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstExtHst.fRefPriceColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Same Short range as qIntSector; a value outside -32768 to 32767 fails when
            ''' converted, before this setter is reached.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property iDelta() As Short
                Get
                    ' iDelta rounds the same way as qIntSector when converted from a fraction.
                    ' CShort(-1.5) gives -2 and CShort(-2.5) gives -2.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.iDeltaColumn),Short)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstExtHst.iDeltaColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ValFlag is an Integer, not a Boolean. CBool of it is True for any nonzero value, and
            ''' in VB CInt(True) gives -1, not 1, so a round trip through Boolean can change the
            ''' stored number.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ValFlag() As Integer
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.ValFlagColumn),Integer)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstExtHst.ValFlagColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Duration is a Double, not a TimeSpan. Nothing here fixes its unit or range.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Duration() As Double
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.DurationColumn),Double)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstExtHst.DurationColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' MaturityProfit is assigned, never computed, in this class. It keeps whatever amount
            ''' was last set until the row's changes are rejected.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MaturityProfit() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.MaturityProfitColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstExtHst.MaturityProfitColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' KeyInDate takes any Date, including one in the future. No clock is read here, so the
            ''' caller decides which time goes in.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInDate() As Date
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.KeyInDateColumn),Date)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstExtHst.KeyInDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' KeyInBy stores the text passed in. This class does not fill it in automatically when
            ''' other cells change.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInBy() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.KeyInByColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstExtHst.KeyInByColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' qLoanAccCode is a string like qBankAccNo, so codes with leading zeros or letters are
            ''' kept exactly.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qLoanAccCode() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.qLoanAccCodeColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstExtHst.qLoanAccCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' IntEarned, IntPaid, IntCapitalise, PenaltyIntPaid and ExpensePaid are separate
            ''' Decimal cells. A net figure such as IntEarned - IntPaid stays exact: 150.75 - 50.25
            ''' gives 100.50.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property IntEarned() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.IntEarnedColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstExtHst.IntEarnedColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property IntPaid() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.IntPaidColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstExtHst.IntPaidColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' IntCapitalise is not added into any other cell here. A capitalised amount changes
            ''' nothing else in the row unless a caller writes that change too.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property IntCapitalise() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.IntCapitaliseColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstExtHst.IntCapitaliseColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' A PenaltyIntPaid of zero and an empty cell are different states. Only the empty one
            ''' throws on read.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PenaltyIntPaid() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.PenaltyIntPaidColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstExtHst.PenaltyIntPaidColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ExpensePaid is the last accessor of this row type. Like the rest, it only reads and
            ''' writes its own column through the table's column object.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ExpensePaid() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.ExpensePaidColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstExtHst.ExpensePaidColumn) = value
                End Set
            End Property
            
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class pvLorvoVexDailyTrialBalanceMstGetGSTRow
            Inherits Global.System.Data.DataRow
            
        End Class
        
    End Class
    
End Namespace
