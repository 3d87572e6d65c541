Option Strict Off
Option Explicit On


Namespace RS_MatchingEngine
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class pvLorvoVexPositionMstHstGetCashHoldingSelectRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' With Just My Code enabled, the debugger steps over these accessors, so a
            ''' StrongTypingException is reported at the caller's line. The file is tool-generated
            ''' and is rewritten when the service reference is updated, so additions belong in a
            ''' separate Partial declaration of this class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PreAcqSC() As Decimal
                Get
                    ' The getter reads Me(column) without a version argument, which yields the
                    ' Default version. That is the Proposed value while an edit opened with
                    ' BeginEdit is pending, and the Current value otherwise. A value set inside
                    ' such an edit therefore reads back at once, before EndEdit commits it.
                    ' Reading the value as it was last accepted needs Me(column,
                    ' DataRowVersion.Original), on a row that has an original version.
                    Try 
                        ' CType on DBNull.Value raises InvalidCastException for every type used in
                        ' this row, String included. The catch below is therefore the only way an
                        ' empty cell shows up. No getter here returns Nothing, zero or a default,
                        ' so test the cell with Me.IsNull(column) before reading any property that
                        ' may be empty.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.PreAcqSCColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        ' Only InvalidCastException is wrapped, and the original is kept as the
                        ' inner exception. Other errors reach the caller unchanged, such as
                        ' DeletedRowInaccessibleException on a deleted row or ArgumentException
                        ' for a column of another table. The message literal is split mid-word
                        ' across two lines, so searching the source for the full text finds
                        ' nothing.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'PreAcqSC' in table 'pvLorvoVexPositionMstHstGetCashHoldingSelect' i"& _ 
                                "s DBNull.", e)
                    End Try
                End Get
                Set
                    ' Writing through the row indexer applies the column's own checks and raises
                    ' the table's change events. A ReadOnly column throws ReadOnlyException, and
                    ' an attached Unchanged row becomes Modified until AcceptChanges or
                    ' RejectChanges is called.
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.PreAcqSCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' TestValue and every property after it follow the pattern of PreAcqSC. Each getter
            ''' converts the cell with CType and turns InvalidCastException into a
            ''' StrongTypingException that names the column, and each setter writes through the row
            ''' indexer. Only the column, the target type and the message text differ, so a change
            ''' to the pattern has to be repeated in each accessor separately.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TestValue() As Decimal
                Get
                    ' Decimal carries 28 to 29 significant digits and magnitudes up to about 7.9 ×
                    ' 10^28. Arithmetic on TestValue or PreAcqSC whose result goes past that range
                    ' raises OverflowException instead of producing an infinity, which is not how
                    ' the Double columns further down behave.
                    Try 
                        ' Decimal keeps base-10 values exact, as PreAcqSC does. Mixing either of
                        ' them with a Double column in one expression widens the result to Double,
                        ' so the exactness is lost from that point on.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.TestValueColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        ' StrongTypingException derives from DataException, so a caller that
                        ' catches DataException around a batch of reads also catches an empty
                        ' TestValue cell here.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'TestValue' in table 'pvLorvoVexPositionMstHstGetCashHoldingSelect'"& _ 
                                " is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The column converts the assigned value to its own DataType. When that
                    ' conversion fails, the indexer throws ArgumentException and the cell keeps
                    ' its previous value, so a failed write leaves the row as it was.
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.TestValueColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property vaHedgeTagKey() As String
                Get
                    Try 
                        ' Returned as stored, with no trimming or case change. Comparisons against
                        ' this key see any padding the source kept.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.vaHedgeTagKeyColumn),String)
                    Catch e As Global.System.InvalidCastException
                        ' The two halves of the message are constant literals joined with &, so
                        ' they are combined at compile time and the thrown message reads as one
                        ' unbroken sentence.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'vaHedgeTagKey' in table 'pvLorvoVexPositionMstHstGetCashHoldin"& _ 
                                "gSelect' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' A ColumnChanging handler on the table receives this value as e.ProposedValue
                    ' and may replace it, so the key that ends up stored can differ from the one
                    ' passed in. An exception thrown by such a handler passes out of this setter,
                    ' and the cell keeps its old content.
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.vaHedgeTagKeyColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' iMultiEvtFlag is the only Integer flag in the row. When it is compared with the
            ''' Short flags Inactive, ListedFlag or IslamicFlag, the Short side widens to Integer,
            ''' so a value of -1 in both compares equal without a cast.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property iMultiEvtFlag() As Integer
                Get
                    Try 
                        ' Integer, not Boolean, so the same exact-value comparison applies as for
                        ' the Short flags.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.iMultiEvtFlagColumn),Integer)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'iMultiEvtFlag' in table 'pvLorvoVexPositionMstHstGetCashHolding"& _ 
                                "Select' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The value parameter is a non-nullable Integer, so this setter cannot empty
                    ' the cell, and neither can any other value-typed setter in the row. Storing
                    ' an empty value takes an assignment of DBNull.Value through the row indexer,
                    ' using the same column object this setter uses.
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.iMultiEvtFlagColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property fPriceMultiple() As Double
                Get
                    Try 
                        ' Double is binary floating point with about 15 to 17 significant digits.
                        ' For example, 0.1 + 0.2 = 0.3 evaluates to False, so compare prices
                        ' against a tolerance rather than with =.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.fPriceMultipleColumn),Double)
                    Catch e As Global.System.InvalidCastException
                        ' NaN and the infinities are valid Double values, so a cell holding NaN
                        ' reads back without any exception. NaN = NaN evaluates to False, so an
                        ' equality test cannot find such a cell, but Double.IsNaN can.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'fPriceMultiple' in table 'pvLorvoVexPositionMstHstGetCashHoldin"& _ 
                                "gSelect' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.fPriceMultipleColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property fRefPrice() As Double
                Get
                    ' Double arithmetic never raises OverflowException. Multiplying two very large
                    ' prices gives positive or negative infinity, and dividing by a zero fRefPrice
                    ' with / gives infinity or NaN. An out-of-range result is therefore carried on
                    ' silently instead of stopping the calculation, which differs from the Decimal
                    ' columns.
                    Try 
                        ' Same Double rule as fPriceMultiple. A product of the two carries the
                        ' rounding error of both operands.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.fRefPriceColumn),Double)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'fRefPrice' in table 'pvLorvoVexPositionMstHstGetCashHoldingSele"& _ 
                                "ct' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.fRefPriceColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property iDelta() As Short
                Get
                    Try 
                        ' Short holds -32,768 to 32,767. With Option Strict Off, an Integer passed
                        ' to the setter is narrowed implicitly and throws OverflowException
                        ' outside that range, for example 40000.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.iDeltaColumn),Short)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'iDelta' in table 'pvLorvoVexPositionMstHstGetCashHoldingSelect"& _ 
                                "' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Visual Basic does Short arithmetic in Short. Adding two iDelta values of
                    ' 30,000 and 5,000 therefore raises OverflowException, unless integer overflow
                    ' checks are removed for the project. Converting one operand to Integer first
                    ' gives the full sum of 35,000.
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.iDeltaColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The getter returns the Date exactly as the cell holds it. These accessors do no time
            ''' zone or DateTimeKind conversion of their own, so a caller that mixes local and
            ''' universal times has to convert explicitly.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInDate() As Date
                Get
                    Try 
                        ' An empty cell throws here; it never reads as Date.MinValue. Comparing
                        ' the result with Nothing, which is #1/1/0001#, therefore cannot detect a
                        ' missing date.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.KeyInDateColumn),Date)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'KeyInDate' in table 'pvLorvoVexPositionMstHstGetCashHoldingSele"& _ 
                                "ct' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' A Date carries a time of day as well as the day. An equality test against a
                    ' date whose time is midnight is False whenever KeyInDate holds any other
                    ' time, so compare KeyInDate.Date when only the day matters.
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.KeyInDateColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInBy() As String
                Get
                    Try 
                        ' An empty string and DBNull differ. "" reads back normally, while DBNull
                        ' throws.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.KeyInByColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'KeyInBy' in table 'pvLorvoVexPositionMstHstGetCashHoldingSelect"& _ 
                                "' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.KeyInByColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Expr1() As String
                Get
                    Try 
                        ' Expr1 through Expr5 have differing types: String, String, Short, Date
                        ' and String. Check each property's declared type rather than assuming
                        ' they match.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.Expr1Column),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Expr1' in table 'pvLorvoVexPositionMstHstGetCashHoldingSelect' "& _ 
                                "is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The String setters accept any length. If the column has a MaxLength, a
                    ' longer value is rejected by the column with ArgumentException rather than
                    ' truncated to fit, and the cell keeps its previous text.
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.Expr1Column) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qEqtLink() As String
                Get
                    Try 
                        ' Each link column is read independently. One link being empty does not
                        ' affect reading the others, but reading the empty one throws.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.qEqtLinkColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qEqtLink' in table 'pvLorvoVexPositionMstHstGetCashHoldingSelec"& _ 
                                "t' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.qEqtLinkColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qBndLink() As String
                Get
                    ' Nothing in these accessors ties qEqtLink, qBndLink, qCshLink and qDerLink
                    ' together. Writing one does not clear, check or copy into the others, so any
                    ' rule about which link is filled has to be kept by the caller.
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.qBndLinkColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qBndLink' in table 'pvLorvoVexPositionMstHstGetCashHoldingSelect"& _ 
                                "' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.qBndLinkColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qCshLink() As String
                Get
                    Try 
                        ' Strings are immutable, so the value returned cannot be altered in a way
                        ' that changes the cell. qCshLink changes only through this property's
                        ' setter or through the row indexer.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.qCshLinkColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qCshLink' in table 'pvLorvoVexPositionMstHstGetCashHoldingSelec"& _ 
                                "t' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.qCshLinkColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qDerLink() As String
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.qDerLinkColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qDerLink' in table 'pvLorvoVexPositionMstHstGetCashHoldingSelec"& _ 
                                "t' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.qDerLinkColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ISINCode() As String
                Get
                    Try 
                        ' The getter and setter do no format or length check. Only the column's
                        ' own settings limit what can be stored.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.ISINCodeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'ISINCode' in table 'pvLorvoVexPositionMstHstGetCashHoldingSele"& _ 
                                "ct' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.ISINCodeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qAssetClass() As String
                Get
                    Try 
                        ' qAssetClass comes back as raw text. No lookup or validation against a
                        ' list of classes happens here, so an unrecognised class string reads back
                        ' without error.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.qAssetClassColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qAssetClass' in table 'pvLorvoVexPositionMstHstGetCashHoldingS"& _ 
                                "elect' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.qAssetClassColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property StockName() As String
                Get
                    Try 
                        ' StockName is read from its column on every call, and nothing is cached
                        ' in the row object. A value written to the same row through the indexer
                        ' or the setter is therefore seen on the next read.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.StockNameColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'StockName' in table 'pvLorvoVexPositionMstHstGetCashHoldingSele"& _ 
                                "ct' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.StockNameColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Description() As String
                Get
                    Try 
                        ' StockName and Description are separate columns. Each throws on its own
                        ' DBNull, so one does not serve as a fallback for the other.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.DescriptionColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'pvLorvoVexPositionMstHstGetCashHoldingS"& _ 
                                "elect' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.DescriptionColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Expr2() As String
                Get
                    Try 
                        ' Expr2 is read with the same CType String conversion as Expr1 and Expr5.
                        ' Text of any length or content reads back unchanged, and only DBNull
                        ' raises the exception.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.Expr2Column),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Expr2' in table 'pvLorvoVexPositionMstHstGetCashHoldingSelect' "& _ 
                                "is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.Expr2Column) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property IssuedSize() As Double
                Get
                    Try 
                        ' Double stores every whole number exactly only up to
                        ' 9,007,199,254,740,992 (2^53). Above that, adjacent sizes can collapse to
                        ' the same value.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.IssuedSizeColumn),Double)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'IssuedSize' in table 'pvLorvoVexPositionMstHstGetCashHoldingSele"& _ 
                                "ct' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' A Decimal or Long passed to this setter widens to Double implicitly. A value
                    ' with more than about 15 to 17 significant digits therefore loses its low
                    ' digits before it reaches the cell.
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.IssuedSizeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qIssuerCode() As String
                Get
                    Try 
                        ' A caller comparing qIssuerCode values compares the stored text as it is.
                        ' Two codes that differ only by trailing spaces are different values to
                        ' String.Equals unless the caller trims them.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.qIssuerCodeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qIssuerCode' in table 'pvLorvoVexPositionMstHstGetCashHolding"& _ 
                                "Select' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.qIssuerCodeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qKLSESector() As Short
                Get
                    Try 
                        ' CType to Short converts whatever numeric value the cell holds. If that
                        ' value ever lies outside -32,768 to 32,767, the conversion raises
                        ' OverflowException. The catch below handles only InvalidCastException, so
                        ' that error reaches the caller unwrapped.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.qKLSESectorColumn),Short)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qKLSESector' in table 'pvLorvoVexPositionMstHstGetCashHoldingS"& _ 
                                "elect' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.qKLSESectorColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Expr3() As Short
                Get
                    Try 
                        ' Short range applies as for iDelta, even though the neighbouring Expr
                        ' columns are strings and a date.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.Expr3Column),Short)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Expr3' in table 'pvLorvoVexPositionMstHstGetCashHoldingSelect' "& _ 
                                "is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Expr3's setter takes a Short, so a String from Expr2 or Expr5 assigned to it
                    ' is converted by the caller where Option Strict is Off. A non-numeric string
                    ' then raises InvalidCastException at that assignment, before this line runs.
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.Expr3Column) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qAssetAccType() As String
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.qAssetAccTypeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qAssetAccType' in table 'pvLorvoVexPositionMstHstGetCashHoldin"& _ 
                                "gSelect' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.qAssetAccTypeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property StockCurrency() As String
                Get
                    Try 
                        ' Same string rule as KeyInBy. An empty currency cell throws, so it cannot
                        ' be taken to mean a default currency.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.StockCurrencyColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'StockCurrency' in table 'pvLorvoVexPositionMstHstGetCashHoldin"& _ 
                                "gSelect' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.StockCurrencyColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qCountryID() As String
                Get
                    Try 
                        ' qCountryID and StockCurrency are separate columns. Nothing here derives
                        ' one from the other, so a row can hold any pairing of the two.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.qCountryIDColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qCountryID' in table 'pvLorvoVexPositionMstHstGetCashHolding"& _ 
                                "Select' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.qCountryIDColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Inactive() As Short
                Get
                    Try 
                        ' Stored as a Short, not a Boolean, so any value in the Short range can
                        ' arrive from the service. Compare against the exact value expected rather
                        ' than treating any nonzero value as set.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.InactiveColumn),Short)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Inactive' in table 'pvLorvoVexPositionMstHstGetCashHoldingSele"& _ 
                                "ct' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Inactive's setter takes a Short. Where Option Strict is Off, a Boolean
                    ' argument converts True to -1 and False to 0, so a later test for Inactive =
                    ' 1 fails on a row that was written with True.
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.InactiveColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property StockCycle() As Integer
                Get
                    Try 
                        ' Integer range applies as for LowCostMV. An empty cell throws instead of
                        ' reading as 0.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.StockCycleColumn),Integer)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'StockCycle' in table 'pvLorvoVexPositionMstHstGetCashHoldingSel"& _ 
                                "ect' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.StockCycleColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property LowCostMV() As Integer
                Get
                    Try 
                        ' Integer holds whole numbers from -2,147,483,648 to 2,147,483,647. With
                        ' Option Strict Off, a fractional value passed to the setter is rounded
                        ' half to even, so 2.5 is stored as 2 and 3.5 as 4.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.LowCostMVColumn),Integer)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'LowCostMV' in table 'pvLorvoVexPositionMstHstGetCashHoldingSel"& _ 
                                "ect' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Integer sums of LowCostMV values overflow past 2,147,483,647. For example,
                    ' 2,000,000,000 + 200,000,000 raises OverflowException unless the project
                    ' removes integer overflow checks. Converting to Long before adding keeps the
                    ' full 2,200,000,000.
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.LowCostMVColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ListedFlag() As Short
                Get
                    Try 
                        ' Same Short storage as Inactive. The column type itself does not restrict
                        ' the value to 0 or 1.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.ListedFlagColumn),Short)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'ListedFlag' in table 'pvLorvoVexPositionMstHstGetCashHoldingSe"& _ 
                                "lect' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.ListedFlagColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property IslamicFlag() As Short
                Get
                    Try 
                        ' Same Short storage as Inactive. A value other than 0 or 1 reads back
                        ' without error.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.IslamicFlagColumn),Short)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'IslamicFlag' in table 'pvLorvoVexPositionMstHstGetCashHolding"& _ 
                                "Select' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' CBool on the Short maps every nonzero value to True, so -1, 1 and 2 all read
                    ' as True. The exact-value test described above is stricter and can disagree
                    ' with CBool on the same row.
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.IslamicFlagColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Expr4() As Date
                Get
                    Try 
                        ' Same Date rule as KeyInDate. Reading the value only succeeds when the
                        ' cell actually holds a date.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.Expr4Column),Date)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Expr4' in table 'pvLorvoVexPositionMstHstGetCashHoldingSelect' "& _ 
                                "is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Assigning Date.MinValue stores a real date, not an empty cell. A later read
                    ' returns it without an exception, so only DBNull.Value written through the
                    ' row indexer leaves the cell empty.
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.Expr4Column) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Expr5() As String
                Get
                    Try 
                        ' Expr5's getter behaves like the other String getters in the row. It
                        ' returns the stored text, or throws a StrongTypingException naming Expr5
                        ' when the cell holds DBNull.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.Expr5Column),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Expr5' in table 'pvLorvoVexPositionMstHstGetCashHoldingSelect' "& _ 
                                "is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.Expr5Column) = value
                End Set
            End Property
            
        End Class
        
    End Class
    
End Namespace
