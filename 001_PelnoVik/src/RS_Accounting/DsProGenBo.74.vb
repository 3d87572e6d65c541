' Gives typed read and write access to the cells of two row classes held in the DsProGenBo
' dataset: a bond-holding row with many columns and a detail row selected by asset class. Each
' property reads its cell through the DataRow indexer, passing the DataColumn object exposed by
' the row's typed table reference, and converts the boxed value with CType. Each setter writes
' back through the same indexer, so the DataColumn's rules and the table's change events decide
' what is accepted. No getter tests for DBNull, so reading any null cell throws
' InvalidCastException. Option Strict Off lets callers rely on implicit narrowing when they assign
' to these properties.
Option Strict Off
Option Explicit On

Namespace RS_Accounting
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class pvLorvoVexPositionMstHstGetBNDHoldingRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Every member here carries the same two attributes. DebuggerNonUserCode makes the
        ''' debugger treat the property as non-user code, so with Just My Code on, stepping passes
        ''' over it. GeneratedCode names the typed-dataset designer as the member's source.
        ''' ExPreAcqSC reads and writes one Decimal cell of the current row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExPreAcqSC() As Decimal
            Get
                ' Indexing with the DataColumn object skips the name lookup that a string index
                ' would need. CType converts the boxed cell to Decimal. A cell holding
                ' DBNull.Value is not turned into zero: the conversion throws
                ' InvalidCastException. Callers that may meet nulls must test the cell first, for
                ' example with the row's IsNull on this column.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.ExPreAcqSCColumn),Decimal)
            End Get
            Set
                ' Assigning through the DataRow indexer boxes the Decimal and hands it to the
                ' column. The column applies its type conversion, read-only and AllowDBNull rules,
                ' and the table raises its column-changing and column-changed events. An Unchanged
                ' row becomes Modified. For example, setting 12.5D and then reading returns 12.5D.
                Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.ExPreAcqSCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PreAcqSC() As Decimal
            Get
                ' PreAcqSC is backed by its own column, separate from ExPreAcqSC. Nothing in this
                ' class keeps the two values in step, so any relation between them must be
                ' maintained by the caller.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.PreAcqSCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.PreAcqSCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TestValue() As Decimal
            Get
                ' Whatever type the column stores, the getter hands back a Decimal produced by
                ' CType. A boxed value that cannot convert, or a null, throws InvalidCastException
                ' at read time rather than when the row was filled.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.TestValueColumn),Decimal)
            End Get
            Set
                ' The setter adds no range or sign check. A negative or zero Decimal is stored
                ' unless the column itself rejects it.
                Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.TestValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                ' The cell is converted to Date (System.DateTime). A null date cell throws instead
                ' of yielding Date.MinValue, so code that needs to detect "no date" must use
                ' IsNull rather than compare against a default date.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.KeyInDateColumn),Date)
            End Get
            Set
                ' The DateTime is stored exactly as given, including its time-of-day part and
                ' Kind. Nothing here truncates it to a calendar day.
                Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                ' For text cells, CType of DBNull.Value also throws InvalidCastException, with the
                ' message "Conversion from type 'DBNull' to type 'String' is not valid". A null
                ' text cell is therefore never returned as Nothing.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.KeyInByColumn),String)
            End Get
            Set
                ' When the column has a MaxLength set, the DataRow indexer enforces it on
                ' assignment. A longer string raises an ArgumentException, and the row keeps its
                ' old value.
                Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.KeyInByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qBndLink() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.qBndLinkColumn),String)
            End Get
            Set
                ' Like the other setters, this one writes only this column; it does not look up or
                ' update any related row or table.
                Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.qBndLinkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ISINCode() As String
            Get
                ' The ISINCode setter performs no format or length check of its own. Only the
                ' column's own rules, such as MaxLength or uniqueness constraints defined on the
                ' table, can reject a value.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.ISINCodeColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.ISINCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qAssetClass() As String
            Get
                ' This reads the cell the same way as the other text properties, so a null raises
                ' InvalidCastException rather than producing a default class.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.qAssetClassColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.qAssetClassColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockName() As String
            Get
                ' StockName and Description (next property) are independent columns. Writing one
                ' leaves the other unchanged.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.StockNameColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.StockNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Description() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.DescriptionColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qIssuerCode() As String
            Get
                ' A plain string accessor. No lookup against any issuer list happens here, so any
                ' string the column accepts is stored.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.qIssuerCodeColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.qIssuerCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IssuedSize() As Double
            Get
                ' The value comes back as Double, which keeps integers exact only up to 2^53. For
                ' example, 9007199254740993 stored in a Double reads back as 9007199254740992, so
                ' very large sizes can lose their last digit.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.IssuedSizeColumn),Double)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.IssuedSizeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qAssetAccType() As String
            Get
                ' A string accessor that follows the same null and MaxLength behaviour as the
                ' other text columns in this row.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.qAssetAccTypeColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.qAssetAccTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockCurrency() As String
            Get
                ' The currency text is returned as stored. No case folding or trimming is applied,
                ' so "usd" and "USD" stay distinct values.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.StockCurrencyColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.StockCurrencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCountryID() As String
            Get
                ' Follows the same read-conversion and write-validation path as the other string
                ' cells.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.qCountryIDColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.qCountryIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Inactive() As Short
            Get
                ' Flag-like columns here are typed Short rather than Boolean. Callers therefore
                ' compare numbers, for example Inactive <> 0, instead of testing True or False.
                ' SpecialValuation is the only Boolean property in this row class.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.InactiveColumn),Short)
            End Get
            Set
                ' Under Option Strict Off, a caller may pass an Integer. The implicit narrowing to
                ' Short happens before the setter runs and throws OverflowException outside -32768
                ' to 32767; for example, 40000 fails.
                Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.InactiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockCycle() As Integer
            Get
                ' StockCycle converts to Integer. If the stored value is a non-integral number,
                ' VB's CType rounds half to even, so 2.5 becomes 2 and 3.5 becomes 4.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.StockCycleColumn),Integer)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.StockCycleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LowCostMV() As Integer
            Get
                ' LowCostMV is returned as Integer, so any fractional part the column might hold
                ' is lost by the same half-to-even rounding. A value beyond the Integer range
                ' throws OverflowException.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.LowCostMVColumn),Integer)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.LowCostMVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ListedFlag() As Short
            Get
                ' ListedFlag is another Short flag. The getter passes through whatever number is
                ' stored, so values other than 0 and 1 are not rejected or normalised.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.ListedFlagColumn),Short)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.ListedFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IslamicFlag() As Short
            Get
                ' IslamicFlag behaves the same way as the other Short flags: it is read as a
                ' number, with no mapping to Boolean.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.IslamicFlagColumn),Short)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.IslamicFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BndSecqRank() As Double
            Get
                ' BndSecqRank is returned as Double, so comparisons between ranks are subject to
                ' floating-point representation.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.BndSecqRankColumn),Double)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.BndSecqRankColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RatingAgency() As String
            Get
                ' A string accessor. No lookup against a list of agencies takes place here.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.RatingAgencyColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.RatingAgencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SingleIssue() As String
            Get
                ' SingleIssue is typed String, not a flag. Code testing it must compare text
                ' rather than numbers.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.SingleIssueColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.SingleIssueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Frequency() As Short
            Get
                ' Frequency is returned as Short with no range check. A zero or negative value
                ' passes through unchanged, so any division by it elsewhere must guard against
                ' zero.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.FrequencyColumn),Short)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.FrequencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Coupon() As Double
            Get
                ' Coupon comes back as Double. A value such as 0.1 cannot be held exactly in
                ' binary floating point, so sums of coupons may differ from decimal arithmetic in
                ' the last digits.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.CouponColumn),Double)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.CouponColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BndSecMaturityDate() As Date
            Get
                ' BndSecMaturityDate throws InvalidCastException on a null cell, like every other
                ' date getter in this class.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.BndSecMaturityDateColumn),Date)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.BndSecMaturityDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExcelBasis() As Short
            Get
                ' ExcelBasis and HolBasis are separate Short columns read with the same cast. The
                ' accessors do not validate either against a fixed set of codes.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.ExcelBasisColumn),Short)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.ExcelBasisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HolBasis() As Short
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.HolBasisColumn),Short)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.HolBasisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Spread() As Double
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.SpreadColumn),Double)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.SpreadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LCDAdj() As Short
            Get
                ' LCDAdj and NCDAdj (next property) are independent Short columns. Changing one
                ' does not recompute the date columns BndSecLCD or BndSecNCD.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.LCDAdjColumn),Short)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.LCDAdjColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NCDAdj() As Short
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.NCDAdjColumn),Short)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.NCDAdjColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BndSecLCD() As Date
            Get
                ' BndSecLCD, BndSecNCD and MaturityDate4NCD are three separate date cells. Each
                ' getter throws on its own null, and nothing here enforces any ordering between
                ' the dates.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.BndSecLCDColumn),Date)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.BndSecLCDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BndSecNCD() As Date
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.BndSecNCDColumn),Date)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.BndSecNCDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MaturityDate4NCD() As Date
            Get
                ' MaturityDate4NCD is stored apart from BndSecMaturityDate. The two can hold
                ' different dates, because this class never copies one into the other.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.MaturityDate4NCDColumn),Date)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.MaturityDate4NCDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qBondType() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.qBondTypeColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.qBondTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SpecialValuation() As Boolean
            Get
                ' This is the only Boolean cell in the row. CType converts the boxed value, and a
                ' null still throws InvalidCastException rather than reading as False.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.SpecialValuationColumn),Boolean)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.SpecialValuationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreditScore() As Double
            Get
                ' CreditScore is returned as Double without any clamp. Values outside whatever
                ' scale callers assume are passed through unchanged.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.CreditScoreColumn),Double)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.CreditScoreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BndCustodian() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.BndCustodianColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.BndCustodianColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SecuredFlag() As Short
            Get
                ' SecuredFlag and ForeignStock (next property) are Short flags read the same way
                ' as Inactive and ListedFlag.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.SecuredFlagColumn),Short)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.SecuredFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ForeignStock() As Short
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.ForeignStockColumn),Short)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.ForeignStockColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CallableDate() As Date
            Get
                ' CallableDate may be absent in the data, and then the getter throws. Code
                ' handling non-callable holdings should check IsNull on this column before
                ' reading.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.CallableDateColumn),Date)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.CallableDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BndTypeDesc() As String
            Get
                ' This description text is held in its own column. Changing qBondType does not
                ' refresh it.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.BndTypeDescColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.BndTypeDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Term() As Short
            Get
                ' Term is returned as Short. Like the other Short cells, it overflows at the
                ' caller's side if assigned a number beyond 32767.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.TermColumn),Short)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.TermColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property _Class() As Short
            Get
                ' The property is named _Class while the column member is ClassColumn. A search
                ' for the property name will not find the column, and the reverse is also true.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.ClassColumn),Short)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.ClassColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PayCoupon() As Short
            Get
                ' PayCoupon is a Short flag. Its value is independent of Coupon, so a nonzero
                ' Coupon can coexist with any PayCoupon value.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.PayCouponColumn),Short)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.PayCouponColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qInvType() As String
            Get
                ' This is the last column accessor of the holding row. It has the same null and
                ' MaxLength behaviour as the other string cells.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.qInvTypeColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBNDHolding.qInvTypeColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The constructor is Friend, so code outside the assembly cannot construct this row
        ''' directly. A DataRowBuilder is supplied by the DataTable's own row-creation path, which
        ''' is why rows of this type come into being through their table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' MyBase.New(rb) must run first. It binds the row to its table, so Me.Table is set
            ' before the next line reads it.
            MyBase.New(rb)
            ' Stores the table cast to its typed class, so each property can reach its column
            ' object with a single field read. If the row's table is not of that type, CType
            ' throws InvalidCastException here, at construction, rather than at the first property
            ' access.
            Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail = CType(Me.Table,pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HistoryDate() As Date
            Get
                ' HistoryDate uses the field set in the constructor. A null cell throws
                ' InvalidCastException like the date getters of the holding row.
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.HistoryDateColumn),Date)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.HistoryDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qMasterID() As String
            Get
                ' qMasterID is a plain string accessor. Uniqueness, if required, comes only from
                ' constraints on the table, not from this setter.
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.qMasterIDColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.qMasterIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qProductType() As String
            Get
                ' The product type is returned as stored text, with no mapping to codes.
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.qProductTypeColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.qProductTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PurchaseDate() As Date
            Get
                ' PurchaseDate, MarketValueDate and MaturityDate are three independent date cells.
                ' Nothing here requires purchase to fall before maturity, so a row with
                ' PurchaseDate later than MaturityDate is accepted.
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.PurchaseDateColumn),Date)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.PurchaseDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MarketValueDate() As Date
            Get
                ' MarketValueDate is read with the same DBNull-throwing cast, so rows not yet
                ' valued must be tested with IsNull first.
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.MarketValueDateColumn),Date)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.MarketValueDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MaturityDate() As Date
            Get
                ' A null MaturityDate raises InvalidCastException, so holdings without a maturity
                ' need an IsNull check before reading.
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.MaturityDateColumn),Date)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.MaturityDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                ' qFundCode and qStockCode (next property) are separate string cells. Together
                ' with ParcelID they identify detail entries, but this class does not enforce any
                ' key over them.
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.qFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.qStockCodeColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.qStockCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ParcelID() As String
            Get
                ' ParcelID is the last accessor of the detail row. On write it follows the same
                ' column validation, and on read the same DBNull behaviour, as the other string
                ' cells.
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.ParcelIDColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.ParcelIDColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
