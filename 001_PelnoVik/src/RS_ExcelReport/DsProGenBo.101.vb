Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_ExcelReport
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class pvLorvoVexPositionMstHstGetDCIHoldingForMaturityRow
            Inherits DataRow
            
            ''' <summary>
            ''' With Just My Code enabled, DebuggerNonUserCodeAttribute makes the debugger step over
            ''' these accessors. An exception thrown inside one is then shown at the calling line
            ''' rather than here.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UnrealisedGainsStock() As Decimal
                Get
                    ' When the column holds DBNull, CType has nothing to convert and throws
                    ' InvalidCastException. There is no fallback to zero.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.UnrealisedGainsStockColumn),Decimal)
                End Get
                Set
                    ' The assignment goes through the DataRow indexer, which raises ColumnChanging
                    ' and ColumnChanged and enforces column rules such as ReadOnly, AllowDBNull
                    ' and constraints. An attached row that was Unchanged becomes Modified.
                    ' Because the parameter is a Decimal, this setter can never store DBNull;
                    ' clearing the column means assigning DBNull.Value through the indexer.
                    Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.UnrealisedGainsStockColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Reads and writes DRGainsStockColumn of the owning table as text. The getter converts
            ''' with Visual Basic rules, so a column that held a number would not fail: a stored 12
            ''' reads back as "12".
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DRGainsStock() As String
                Get
                    ' CType of DBNull to String throws rather than returning Nothing or an empty
                    ' string. Callers therefore cannot treat a missing value as "".
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.DRGainsStockColumn),String)
                End Get
                Set
                    ' Writing here changes only this column. A value on one side, DR or CR, is not
                    ' reflected in the other column of the pair.
                    Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.DRGainsStockColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' This getter has no Try block, so a null here raises InvalidCastException. The
            ''' guarded getters further down raise StrongTypingException instead. A caller that
            ''' handles only one of those two exception types will miss nulls from the other group
            ''' of properties.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CRGainsStock() As String
                Get
                    ' Outside an edit, the indexer returns the current value. Between BeginEdit
                    ' and EndEdit it returns the proposed one, so a value just assigned inside an
                    ' open edit is what this read sees.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.CRGainsStockColumn),String)
                End Get
                Set
                    ' The indexer converts the String to the column's DataType. If that conversion
                    ' fails, it throws ArgumentException and the new value is not stored.
                    Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.CRGainsStockColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal property over UnrealisedGainsExchgColumn, kept apart from
            ''' UnrealisedGainsStock. The two are read and written independently, and no total is
            ''' formed here.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UnrealisedGainsExchg() As Decimal
                Get
                    ' If the column held a Double rather than a Decimal, CType would convert it. A
                    ' stored 1E+30 lies beyond Decimal's limit of about 7.9E+28 and raises
                    ' OverflowException, not InvalidCastException.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.UnrealisedGainsExchgColumn),Decimal)
                End Get
                Set
                    ' Inside an open edit, the Decimal stays a proposed value until EndEdit.
                    ' CancelEdit throws it away, and the getter then returns the earlier value
                    ' again.
                    Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.UnrealisedGainsExchgColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DRGainsExchg() As String
                Get
                    ' With Option Strict Off, an implicit conversion from the indexer's Object
                    ' would behave the same. The explicit CType only makes the conversion visible.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.DRGainsExchgColumn),String)
                End Get
                Set
                    ' If the column defines a MaxLength, a longer string is refused with
                    ' ArgumentException. Otherwise text of any length is stored as given.
                    Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.DRGainsExchgColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Text property over CRGainsExchgColumn. It shares the unguarded read of the other
            ''' gain text columns, so the only way to handle a null without an exception is to call
            ''' IsNull on this column before reading.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CRGainsExchg() As String
                Get
                    ' The text comes back exactly as stored. No trimming or case change happens
                    ' between the column and the caller, so "ABC " and "ABC" remain different
                    ' values.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.CRGainsExchgColumn),String)
                End Get
                Set
                    ' ColumnChanging and ColumnChanged handlers run synchronously inside this
                    ' assignment, so an exception thrown by a handler propagates out of this
                    ' setter to the caller.
                    Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.CRGainsExchgColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal property over ValGainsColumn, with no null guard. A DBNull stored in this
            ''' column causes no error until the property is read.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ValGains() As Decimal
                Get
                    ' Decimal keeps the stored scale. For example, 10.50 reads back as 10.50, not
                    ' as 10.5.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.ValGainsColumn),Decimal)
                End Get
                Set
                    ' Each assignment goes through the indexer and raises the column events even
                    ' when the new value equals the old one, so handlers cannot assume that a real
                    ' change took place.
                    Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.ValGainsColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Double property over CheckValReturnColumn. Unlike the Decimal columns, values here
            ''' are binary floating point, so exact decimal fractions are not guaranteed to survive.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CheckValReturn() As Double
                Get
                    ' A Double column can hold NaN or either infinity. Such values read back here
                    ' without any error, so calculations that use this field must handle them.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.CheckValReturnColumn),Double)
                End Get
                Set
                    ' Binary rounding shows up in stored results. Assigning 0.1 + 0.2 stores
                    ' 0.30000000000000004, and that is what the getter later returns.
                    Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.CheckValReturnColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Double property over RatioColumn, read and written with no scaling. Whatever number
            ''' is stored is the number returned.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Ratio() As Double
                Get
                    ' No range is enforced on read. Zero, negative and NaN values come back
                    ' exactly as they are stored.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.RatioColumn),Double)
                End Get
                Set
                    ' The setter accepts any Double, including 0, negatives and NaN, so any
                    ' division by this value needs its own zero check.
                    Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.RatioColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Double property over PriceCurrColumn. A NaN read here compares unequal to every
            ''' number, itself included, so a test such as PriceCurr &gt; 0 gives False for that row
            ''' rather than raising an error.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PriceCurr() As Double
                Get
                    ' DBNull here gives InvalidCastException from CType. Checking IsNull on
                    ' PriceCurrColumn first avoids the exception without a Try block.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.PriceCurrColumn),Double)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.PriceCurrColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Double property over PurchaseYTMColumn. It is paired with ValueYTM in name only; the
            ''' class keeps no relation between the two values.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PurchaseYTM() As Double
                Get
                    ' The value is returned as stored, with no rounding. A value written as 0.1
                    ' reads back as the same Double, which is only the nearest binary
                    ' approximation of 0.1.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.PurchaseYTMColumn),Double)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.PurchaseYTMColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Reads ValueYTMColumn independently of PurchaseYTM. Any comparison or difference
            ''' between them is left to callers.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ValueYTM() As Double
                Get
                    ' The value is returned with full Double precision. No rounding is applied on
                    ' the way out.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.ValueYTMColumn),Double)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.ValueYTMColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal property over AccruedInterestColumn. Decimal arithmetic on the result is
            ''' exact for decimal fractions: 0.10 + 0.20 gives 0.30, unlike the same sum on the
            ''' Double columns.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AccruedInterest() As Decimal
                Get
                    ' With no null guard, a row whose AccruedInterestColumn holds DBNull throws
                    ' here. If a loop over many rows sits inside one Try, a single empty cell
                    ' stops the whole pass.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.AccruedInterestColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.AccruedInterestColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DRAccruedInt() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.DRAccruedIntColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.DRAccruedIntColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CRAccruedInt() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.CRAccruedIntColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.CRAccruedIntColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The getter and the setter each name AmortAccreationColumn on their own. Pointing
            ''' this property at a different column therefore means changing both lines.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AmortAccreation() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.AmortAccreationColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.AmortAccreationColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Text property over DRAmortAccreColumn. Like the other DR and CR text columns, it is
            ''' independent of the Decimal amount column before it, and nothing here keeps the two
            ''' in step.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DRAmortAccre() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.DRAmortAccreColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.DRAmortAccreColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CRAmortAccre() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.CRAmortAccreColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.CRAmortAccreColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal property over DiminutionColumn. A negative value is stored and returned as
            ''' is; no sign rule is applied.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Diminution() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.DiminutionColumn),Decimal)
                End Get
                Set
                    ' Assigning 0 stores a real zero, which is not the same as an empty column.
                    ' IsNull on DiminutionColumn then returns False.
                    Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.DiminutionColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DRDiminution() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.DRDiminutionColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.DRDiminutionColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CRDiminution() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.CRDiminutionColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.CRDiminutionColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Text property over qBankAccNoColumn. As long as the column holds text, leading zeros
            ''' survive the round trip: "00123" stays "00123", because no numeric conversion takes
            ''' place.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qBankAccNo() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.qBankAccNoColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.qBankAccNoColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Short property over qIntSectorColumn. In a caller compiled with Option Strict Off,
            ''' passing an Integer is allowed, but a value such as 40000 fails with
            ''' OverflowException at the call, before the indexer runs.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qIntSector() As Short
                Get
                    ' The Short result fails with OverflowException if the stored value is of a
                    ' wider type and lies outside -32768 to 32767. DBNull gives
                    ' InvalidCastException instead.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.qIntSectorColumn),Short)
                End Get
                Set
                    ' The Short is boxed into the indexer. If the column type is wider, such as
                    ' Int32, the value widens on store without loss.
                    Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.qIntSectorColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' If the column held a whole-number type, CType would widen it exactly, so a stored 3
            ''' reads back as 3.0.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qRank() As Double
                Get
                    ' Nothing here requires a whole number, so a stored 2.5 is returned as 2.5.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.qRankColumn),Double)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.qRankColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Text property over BoardColumn, read without a null guard. Call IsNull on
            ''' BoardColumn first when the value may be absent.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Board() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.BoardColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.BoardColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Integer property over CloseCycleColumn. If the column held a Double, CType would
            ''' round half to even: 2.5 reads back as 2, and 3.5 reads back as 4.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CloseCycle() As Integer
                Get
                    ' DBNull here gives an unnamed InvalidCastException. A stored value that is
                    ' wider than Int32 and out of range gives OverflowException.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.CloseCycleColumn),Integer)
                End Get
                Set
                    ' Any Integer is stored as given. The setter applies no range, so 0 and
                    ' negative values are accepted.
                    Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.CloseCycleColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Date property over LCDColumn. The returned Date carries whatever time-of-day part
            ''' was stored, so comparing two dates with = can give False when only the times differ.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property LCD() As Date
                Get
                    ' There is no default date for an empty column. DBNull throws
                    ' InvalidCastException rather than returning Date.MinValue.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.LCDColumn),Date)
                End Get
                Set
                    ' Date.MinValue is a valid Date, so assigning it stores that date rather than
                    ' marking the column empty.
                    Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.LCDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Date property over NCDColumn. It is read with the same rules as LCD: a full Date
            ''' including any time part, and InvalidCastException on DBNull.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property NCD() As Date
                Get
                    ' NCD is read independently of LCD. Nothing here checks that one falls before
                    ' or after the other.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.NCDColumn),Date)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.NCDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Double property over BndCalc_cColumn, with the same unguarded read as the other
            ''' Double columns: DBNull fails, while NaN and infinities pass through.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BndCalc_c() As Double
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.BndCalc_cColumn),Double)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.BndCalc_cColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal property over ExFaceValueColumn. As with every Decimal getter here, DBNull
            ''' causes InvalidCastException, so test IsNull on ExFaceValueColumn when the value may
            ''' be absent.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ExFaceValue() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.ExFaceValueColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.ExFaceValueColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ExPreAcq() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.ExPreAcqColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.ExPreAcqColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ExPreAcqSC and PreAcqSC are separate columns with separate properties. Writing one
            ''' leaves the other unchanged, and nothing here derives one from the other.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ExPreAcqSC() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.ExPreAcqSCColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.ExPreAcqSCColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PreAcqSC() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.PreAcqSCColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.PreAcqSCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal property over TestValueColumn, read and written like the others, with no
            ''' null guard and no range check.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TestValue() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.TestValueColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.TestValueColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Text property over vaHedgeTagKeyColumn. Any comparison of this key against others is
            ''' up to the caller; the property returns the stored text without normalising case or
            ''' whitespace.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property vaHedgeTagKey() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.vaHedgeTagKeyColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.vaHedgeTagKeyColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Integer property over iMultiEvtFlagColumn. If the column held a Boolean, the Visual
            ''' Basic conversion would turn True into -1, not 1, so a test written as = 1 would
            ''' fail.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property iMultiEvtFlag() As Integer
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.iMultiEvtFlagColumn),Integer)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.iMultiEvtFlagColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Double property over fPriceMultipleColumn, read independently of fRefPrice. A
            ''' product of the two is formed only by callers, and a NaN in either makes that product
            ''' NaN.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property fPriceMultiple() As Double
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.fPriceMultipleColumn),Double)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.fPriceMultipleColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property fRefPrice() As Double
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.fRefPriceColumn),Double)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.fRefPriceColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Short property over iDeltaColumn. If the column held a Double, CType would round
            ''' half to even before narrowing: 1.5 reads as 2, and 2.5 also reads as 2.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property iDelta() As Short
                Get
                    ' The same Short limits apply as for qIntSector. A wider value outside -32768
                    ' to 32767 throws OverflowException on read.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.iDeltaColumn),Short)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.iDeltaColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Integer property over ValFlagColumn. The setter does not restrict the value to 0 and
            ''' 1 or to any other set.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ValFlag() As Integer
                Get
                    ' A stored 0 and a DBNull are distinct here: 0 returns normally, while DBNull
                    ' throws.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.ValFlagColumn),Integer)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.ValFlagColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Double property over DurationColumn. A stored integer widens exactly, so 7 reads
            ''' back as 7.0, while a value like 7.1 keeps only its nearest binary approximation.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Duration() As Double
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.DurationColumn),Double)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.DurationColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal property over MaturityProfitColumn. Signs and trailing zeros are kept, so a
            ''' stored -12.50 reads back as -12.50.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MaturityProfit() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.MaturityProfitColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.MaturityProfitColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' StrongTypingException derives from DataException. A handler for DataException
            ''' therefore catches null reads from this property and from the guarded ones after it,
            ''' but not the InvalidCastException from the unguarded getters above.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property StockCurrency() As String
                Get
                    ' Of the text and integer columns, only those read inside this Try pattern
                    ' report a null with the column and table named. The plain getters above let a
                    ' DBNull surface as a bare InvalidCastException that does not say which column
                    ' was empty.
                    Try 
                        ' Only the cast is guarded. A deleted row makes the indexer throw
                        ' DeletedRowInaccessibleException, and that exception passes through
                        ' unchanged.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.StockCurrencyColumn),String)
                    Catch e As InvalidCastException
                        ' Any InvalidCastException raised by the read, whether from DBNull or from
                        ' a stored value that cannot convert to String, is rethrown under this
                        ' message. The original exception is kept as the inner exception, so the
                        ' underlying cast failure stays visible when debugging.
                        Throw New StrongTypingException("The value for column 'StockCurrency' in table 'pvLorvoVexPositionMstHstGetDCIHoldingForMaturity' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The Try block guards only reading. An assignment that fails surfaces the
                    ' indexer's own exception, with no translation.
                    Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.StockCurrencyColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qCPCode() As String
                Get
                    Try 
                        ' The same translation applies as for StockCurrency: any cast failure
                        ' becomes StrongTypingException, and the InvalidCastException is kept as
                        ' the inner exception.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.qCPCodeColumn),String)
                    Catch e As InvalidCastException
                        ' The message is built from two literals joined with &. Renaming the table
                        ' or column means editing the text on both sides of the join, or the
                        ' message will name something that no longer exists.
                        Throw New StrongTypingException("The value for column 'qCPCode' in table 'pvLorvoVexPositionMstHstGetDCIHoldingForMaturity"& _ 
                                "' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Setting a text column through this property never clears it to DBNull.
                    ' Assigning an empty string stores an empty string, and a later read returns
                    ' "" instead of throwing.
                    Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.qCPCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Guarded text property over qCurrencyPairColumn. A caller can avoid the exception
            ''' entirely by calling IsNull on qCurrencyPairColumn before reading.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qCurrencyPair() As String
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.qCurrencyPairColumn),String)
                    Catch e As InvalidCastException
                        ' The split between the two literals falls inside the table name.
                        ' Searching the source for the full table name will not find this message,
                        ' even though the joined text at run time spells it out in full.
                        Throw New StrongTypingException("The value for column 'qCurrencyPair' in table 'pvLorvoVexPositionMstHstGetDCIHoldingForMat"& _ 
                                "urity' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.qCurrencyPairColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qDerType() As String
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.qDerTypeColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'qDerType' in table 'pvLorvoVexPositionMstHstGetDCIHoldingForMaturity"& _ 
                                "' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.qDerTypeColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UnderlyingAsset() As String
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.UnderlyingAssetColumn),String)
                    Catch e As InvalidCastException
                        ' As in qCurrencyPair, the split falls inside the table name, so the full
                        ' name appears only after the two literals are joined.
                        Throw New StrongTypingException("The value for column 'UnderlyingAsset' in table 'pvLorvoVexPositionMstHstGetDCIHoldingFo"& _ 
                                "rMaturity' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.UnderlyingAssetColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Integer property over DayCountBasisColumn. CType rounds half to even here too, so a
            ''' Double 2.5 stored in a wider column would read back as 2.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DayCountBasis() As Integer
                Get
                    ' The Catch matches InvalidCastException only. A wider stored value outside
                    ' the Int32 range throws OverflowException, which is not caught, so that
                    ' failure escapes untranslated and without the column name.
                    Try 
                        ' DayCountBasis is the only Integer column here whose getter translates
                        ' the cast failure. Reading CloseCycle, iMultiEvtFlag or ValFlag when null
                        ' gives an unnamed InvalidCastException instead.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.DayCountBasisColumn),Integer)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'DayCountBasis' in table 'pvLorvoVexPositionMstHstGetDCIHoldingForMa"& _ 
                                "turity' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Any Integer is written unchecked. The setter does not limit DayCountBasis to
                    ' a fixed set of values.
                    Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.DayCountBasisColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Guarded text property over ValCodeColumn. Reads translate cast failures, while
            ''' writes go straight to the indexer.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ValCode() As String
                Get
                    Try 
                        ' Both the DBNull case and an unconvertible value end up in the catch
                        ' below, so the message alone does not say which of the two happened.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.ValCodeColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'ValCode' in table 'pvLorvoVexPositionMstHstGetDCIHoldingForMaturity"& _ 
                                "' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.ValCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' This is a null test for StockCurrency alone. For other columns, DataRow.IsNull can
            ''' be called with the matching column from the owning table.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsStockCurrencyNull() As Boolean
                ' IsNull reads the row's default version: the proposed value during an edit,
                ' otherwise the current one. Call it before reading StockCurrency so that an empty
                ' value is handled without catching StrongTypingException. Like the getters, it
                ' throws on a row whose state is Deleted.
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.StockCurrencyColumn)
            End Function
            
        End Class
        
    End Class
    
End Namespace
