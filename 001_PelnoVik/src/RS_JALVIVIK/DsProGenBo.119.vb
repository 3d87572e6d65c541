Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Namespace RS_JALVIVIK
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class pvLorvoVexPositionMstHstGetEqtHoldingSelectRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' DebuggerNonUserCode makes the debugger step over these accessors, so a cast failure
            ''' thrown inside one appears at the caller's line. GeneratedCode marks the member as
            ''' TypedDataSetGenerator output, so custom logic belongs in a separate Partial Class
            ''' file where regenerating from the schema leaves it alone.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CRAmortAccre() As String
                Get
                    ' This getter has no DBNull guard, and neither does any getter down to
                    ' KeyInBy, so these columns are expected to hold a value. If one holds DBNull
                    ' anyway, CType throws a bare InvalidCastException rather than
                    ' StrongTypingException, and the message does not name the column.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.CRAmortAccreColumn),String)
                End Get
                Set
                    ' The DataRow indexer converts value to the column's DataType, raises
                    ' ColumnChanging and ColumnChanged, and moves an Unchanged row to Modified. It
                    ' throws if the column is read-only, and it rejects a string longer than a
                    ' MaxLength the column defines.
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.CRAmortAccreColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal property with no DBNull guard, like the String one above. Each call reads
            ''' the row afresh through the indexer and nothing is cached. That indexer returns the
            ''' default version, which is Proposed while the row is inside BeginEdit and Current
            ''' otherwise, so a read during an edit sees the value not yet committed.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Diminution() As Decimal
                Get
                    ' Decimal keeps amounts exact in base 10. For example, 0.1 + 0.2 is exactly
                    ' 0.3 here, so totals of these columns can be compared with = safely.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.DiminutionColumn),Decimal)
                End Get
                Set
                    ' A Decimal cannot be null, so assigning Nothing stores 0D. This setter can
                    ' never put DBNull back into the column.
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.DiminutionColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' DRDiminution, CRDiminution and Diminution are three separate columns. Nothing in
            ''' these accessors derives one from another or keeps them consistent, so code that
            ''' changes one of them must set the others itself.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DRDiminution() As String
                Get
                    ' The indexer takes the DataColumn object held by the table field, not a
                    ' column name, so each read does no lookup by name.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.DRDiminutionColumn),String)
                End Get
                Set
                    ' If the row is inside BeginEdit, this write goes to the Proposed version and
                    ' becomes Current only at EndEdit. CancelEdit discards it.
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.DRDiminutionColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Same unguarded String read and plain indexer write as DRDiminution; the two columns
            ''' can hold different values on one row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CRDiminution() As String
                Get
                    ' On a deleted row the indexer throws DeletedRowInaccessibleException, because
                    ' the default version has no Current data. To read a deleted row, use the
                    ' plain indexer with DataRowVersion.Original instead of this property.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.CRDiminutionColumn),String)
                End Get
                Set
                    ' Writing to a Detached row, one made by NewRow but not yet added, is allowed.
                    ' Its RowState stays Detached until the row is added to the table.
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.CRDiminutionColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Held as String, so leading zeros and separators in the stored text come back
            ''' unchanged. Any comparison on it is a string comparison, not a numeric one.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qBankAccNo() As String
                Get
                    ' The getter does no trimming or padding, so trailing spaces in the stored
                    ' text are returned as they are.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.qBankAccNoColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.qBankAccNoColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' CType from Object to Short goes through the Visual Basic runtime conversion. If the
            ''' stored object is another numeric type, it is converted, and a value out of range
            ''' throws OverflowException rather than InvalidCastException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qIntSector() As Short
                Get
                    ' Short holds -32768 to 32767.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.qIntSectorColumn),Short)
                End Get
                Set
                    ' With Option Strict Off, a wider value from the caller is narrowed to Short
                    ' implicitly. For example, 40000 raises OverflowException at the call, before
                    ' the row is touched.
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.qIntSectorColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' NaN and the infinities are valid Double values and pass through both the getter and
            ''' the setter unchanged. Note that NaN = NaN is False, so a caller comparing this
            ''' column must test Double.IsNaN itself.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qRank() As Double
                Get
                    ' Double is binary floating point, so 0.1 + 0.2 gives 0.30000000000000004
                    ' where the Decimal columns give exactly 0.3. Compare Double columns with a
                    ' tolerance, not with =.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.qRankColumn),Double)
                End Get
                Set
                    ' Writing Double.NaN stores NaN, not DBNull, and a later read returns NaN
                    ' without throwing.
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.qRankColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' A DBNull here surfaces as a bare InvalidCastException from the getter. Callers that
            ''' catch StrongTypingException for the guarded columns further down will not catch this
            ''' one.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Board() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.BoardColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.BoardColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Integer holds -2147483648 to 2147483647. CType to Integer on a boxed non-integral
            ''' number rounds half to even: 2.5 becomes 2 and 3.5 becomes 4. A boxed Integer comes
            ''' back unchanged.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CloseCycle() As Integer
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.CloseCycleColumn),Integer)
                End Get
                Set
                    ' The indexer converts the Integer to the column's DataType. If that
                    ' conversion is impossible, it throws ArgumentException and leaves the row's
                    ' value as it was.
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.CloseCycleColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The Date getter and setter are asymmetric. A null date throws on read instead of
            ''' returning Date.MinValue, but a write of Nothing stores MinValue, which then reads
            ''' back as 1/1/0001 with no error.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property LCD() As Date
                Get
                    ' The getter does no time zone or Kind conversion, so the returned Date
                    ' carries whatever the column stored.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.LCDColumn),Date)
                End Get
                Set
                    ' A Date cannot be null, so assigning Nothing stores Date.MinValue rather than
                    ' DBNull. Readers cannot tell that apart from a real stored value.
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.LCDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' NCD is independent of LCD. Nothing here orders the two dates or checks one against
            ''' the other, so any rule between them is up to the caller.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property NCD() As Date
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.NCDColumn),Date)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.NCDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Round-tripping through this property is exact: the Double written is the same Double
            ''' read, since neither side rounds or formats it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BndCalc_c() As Double
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.BndCalc_cColumn),Double)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.BndCalc_cColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' This is the first of five consecutive Decimal columns: ExFaceValue, ExPreAcq,
            ''' ExPreAcqSC, PreAcqSC and TestValue. Each has an unguarded read and a plain write,
            ''' and none is computed from another inside these accessors.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ExFaceValue() As Decimal
                Get
                    ' CType from Object to Decimal keeps the stored scale. For example, 1.50 reads
                    ' back as 1.50, not 1.5, and ToString shows the trailing zero.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.ExFaceValueColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.ExFaceValueColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ExPreAcq and ExPreAcqSC are separate columns. Setting one leaves the other
            ''' untouched.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ExPreAcq() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.ExPreAcqColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.ExPreAcqColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ExPreAcqSC() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.ExPreAcqSCColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.ExPreAcqSCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' PreAcqSC has its own column, distinct from ExPreAcqSC, and the two can differ on the
            ''' same row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PreAcqSC() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.PreAcqSCColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.PreAcqSCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' In Visual Basic, mixing this Decimal with a Double column gives a Double. For
            ''' example, TestValue + fPriceMultiple is a Double, so the exact base-10 value is lost
            ''' unless the Double is converted to Decimal first.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TestValue() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.TestValueColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.TestValueColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The accessor does not validate the format of this key or check that it refers to
            ''' anything; it returns exactly what the row holds.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property vaHedgeTagKey() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.vaHedgeTagKeyColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.vaHedgeTagKeyColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The setter accepts any Integer, not just 0 and 1. Under Option Strict Off, a test
            ''' such as If row.iMultiEvtFlag Then treats every non-zero value, including -1 and 2,
            ''' as True.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property iMultiEvtFlag() As Integer
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.iMultiEvtFlagColumn),Integer)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.iMultiEvtFlagColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' A stored zero is a real value, not a missing one. Dividing a Double by it gives
            ''' Infinity or NaN rather than an exception, since Double division does not throw.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property fPriceMultiple() As Double
                Get
                    ' Double, like qRank: a product such as price times fPriceMultiple carries
                    ' binary rounding error. Convert to Decimal before mixing the result with the
                    ' Decimal amount columns if exact sums matter.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.fPriceMultipleColumn),Double)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.fPriceMultipleColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The setter does no range check, so a zero or negative value is stored as given.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property fRefPrice() As Double
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.fRefPriceColumn),Double)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.fRefPriceColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' This column is Short, while iMultiEvtFlag and ValFlag are Integer. A value such as
            ''' 50000 fits those two columns but overflows here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property iDelta() As Short
                Get
                    ' Short, so the same -32768 to 32767 range and implicit narrowing rule as
                    ' qIntSector apply to writes.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.iDeltaColumn),Short)
                End Get
                Set
                    ' The indexer raises ColumnChanged after storing the value, so a handler that
                    ' reads iDelta there sees the new value.
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.iDeltaColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Same Integer shape as iMultiEvtFlag. The two columns are independent, and nothing
            ''' here sets one from the other.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ValFlag() As Integer
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.ValFlagColumn),Integer)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.ValFlagColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The accessor applies no unit conversion or rounding; the number read is the number
            ''' stored.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Duration() As Double
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.DurationColumn),Double)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.DurationColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' With no guard, a loop that totals this column over many rows stops at the first row
            ''' holding DBNull. Testing the row's IsNull with the column before each read avoids
            ''' that.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MaturityProfit() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.MaturityProfitColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.MaturityProfitColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' No list of allowed values is checked here. Any text, including an empty string, is
            ''' stored as given.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qInvType() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.qInvTypeColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.qInvTypeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BCC() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.BCCColumn),String)
                End Get
                Set
                    ' The setter catches nothing, so an exception from a ColumnChanging handler or
                    ' from the MaxLength check reaches the caller unchanged.
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.BCCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' KeyInDate and KeyInBy below are separate columns. Setting one never touches the
            ''' other, so code that records both must write both.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInDate() As Date
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.KeyInDateColumn),Date)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.KeyInDateColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInBy() As String
                Get
                    ' The value is returned with no case folding, so how it compares depends on
                    ' the comparison the caller chooses.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.KeyInByColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.KeyInByColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Relying on the Catch is costly compared with testing IsNull first. Each null read
            ''' here creates and throws two exceptions: the InvalidCastException and then the
            ''' StrongTypingException that wraps it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qStockCode1() As String
                Get
                    ' The Try covers only the indexer read and the cast. A
                    ' DeletedRowInaccessibleException from the indexer is not an
                    ' InvalidCastException, so it passes through the Catch unwrapped.
                    Try 
                        ' From here on, every getter guards against DBNull. Reading a null column
                        ' throws StrongTypingException naming the column, with the original
                        ' InvalidCastException kept as InnerException. Test the column for DBNull
                        ' before reading it.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.qStockCode1Column),String)
                    Catch e As Global.System.InvalidCastException
                        ' The catch does not check why the cast failed, so any
                        ' InvalidCastException from this column is reported with the DBNull
                        ' message.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qStockCode1' in table 'pvLorvoVexPositionMstHstGetEqtHoldingSel"& _ 
                                "ect' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The String parameter cannot carry DBNull.Value. To clear the column, assign
                    ' DBNull.Value through the DataRow indexer instead.
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.qStockCode1Column) = value
                End Set
            End Property
            
            ''' <summary>
            ''' qEqtLink, qBndLink, qCshLink and qDerLink are four separate guarded String columns
            ''' with the same accessor shape. Any of them can be DBNull on a row independently of
            ''' the others.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qEqtLink() As String
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.qEqtLinkColumn),String)
                    Catch e As Global.System.InvalidCastException
                        ' The message literal is split across two source lines with & _ in the
                        ' middle of the table name. The compiler joins the pieces, but a text
                        ' search of the source for the full table name will miss these lines.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qEqtLink' in table 'pvLorvoVexPositionMstHstGetEqtHoldingSelec"& _ 
                                "t' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The setter has no Try, unlike the getter. A conversion failure on write
                    ' surfaces as the indexer's own ArgumentException, not as
                    ' StrongTypingException.
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.qEqtLinkColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Same guarded String shape as qEqtLink, with its own column and its own column name
            ''' in the exception message.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qBndLink() As String
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.qBndLinkColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qBndLink' in table 'pvLorvoVexPositionMstHstGetEqtHoldingSelec"& _ 
                                "t' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.qBndLinkColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qCshLink() As String
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.qCshLinkColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qCshLink' in table 'pvLorvoVexPositionMstHstGetEqtHoldingSelec"& _ 
                                "t' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.qCshLinkColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Last of the four link columns. Reading all four on a row where only some are set
            ''' needs an IsNull check per column, because each getter throws independently.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qDerLink() As String
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.qDerLinkColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qDerLink' in table 'pvLorvoVexPositionMstHstGetEqtHoldingSelec"& _ 
                                "t' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.qDerLinkColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The accessor does no length or format check, so any text is stored and returned as
            ''' it is.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ISINCode() As String
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.ISINCodeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'ISINCode' in table 'pvLorvoVexPositionMstHstGetEqtHoldingSelec"& _ 
                                "t' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.ISINCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' qAssetClass and ComplianceAssetClass below are distinct columns. Nothing in these
            ''' accessors copies one into the other or requires them to agree.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qAssetClass() As String
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.qAssetClassColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qAssetClass' in table 'pvLorvoVexPositionMstHstGetEqtHoldingSe"& _ 
                                "lect' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.qAssetClassColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ComplianceAssetClass() As String
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.ComplianceAssetClassColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'ComplianceAssetClass' in table 'pvLorvoVexPositionMstHstGetE"& _ 
                                "qtHoldingSelect' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.ComplianceAssetClassColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' A null name throws on read. Code that lists many rows should test IsNull per row
            ''' rather than wrap the whole loop in one Try, which would stop at the first null.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property StockName() As String
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.StockNameColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'StockName' in table 'pvLorvoVexPositionMstHstGetEqtHoldingSele"& _ 
                                "ct' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.StockNameColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' An empty string is a stored value and reads back without throwing; only DBNull takes
            ''' the Catch path.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Description() As String
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.DescriptionColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'pvLorvoVexPositionMstHstGetEqtHolding"& _ 
                                "Select' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.DescriptionColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The exception message names 'qProductType1', the same as the property, so the
            ''' exception text maps straight to this accessor.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qProductType1() As String
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.qProductType1Column),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qProductType1' in table 'pvLorvoVexPositionMstHstGetEqtHoldi"& _ 
                                "ngSelect' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.qProductType1Column) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property IssuedSize() As Double
                Get
                    Try 
                        ' The column allows DBNull, but the Double property has no null form. A
                        ' missing size throws here instead of reading as 0 or NaN.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.IssuedSizeColumn),Double)
                    Catch e As Global.System.InvalidCastException
                        ' The InvalidCastException is wrapped, not rethrown. Callers that catch
                        ' InvalidCastException around this getter will not see it and must catch
                        ' StrongTypingException or its base, DataException.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'IssuedSize' in table 'pvLorvoVexPositionMstHstGetEqtHoldingSe"& _ 
                                "lect' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Assigning Nothing stores 0.0, so once a size is written this setter alone
                    ' cannot return the column to DBNull.
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.IssuedSizeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Like the other guarded columns, only the read is guarded. The setter still writes
            ''' whatever String it is given, including an empty one.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qIssuerCode() As String
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.qIssuerCodeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qIssuerCode' in table 'pvLorvoVexPositionMstHstGetEqtHoldingS"& _ 
                                "elect' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.qIssuerCodeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qKLSESector() As Short
                Get
                    Try 
                        ' A null sector throws StrongTypingException instead of reading as 0, so 0
                        ' read here is a stored value, not a missing one.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.qKLSESectorColumn),Short)
                    Catch e As Global.System.InvalidCastException
                        ' Only InvalidCastException is wrapped. If the stored object is outside
                        ' the Short range, CType throws OverflowException, which this Catch does
                        ' not handle.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qKLSESector' in table 'pvLorvoVexPositionMstHstGetEqtHolding"& _ 
                                "Select' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Assigning Nothing stores 0, not DBNull. A value outside -32768 to 32767
                    ' overflows at the caller before the row changes.
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.qKLSESectorColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qIntSector1() As Short
                Get
                    ' The only difference from qIntSector's getter is this Try: the Short cast is
                    ' the same, but here it is wrapped so that DBNull yields
                    ' StrongTypingException.
                    Try 
                        ' Same DBNull rule as qKLSESector. This column is separate from the
                        ' non-null qIntSector, and the two may differ on the same row.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.qIntSector1Column),Short)
                    Catch e As Global.System.InvalidCastException
                        ' Code reading both qIntSector and qIntSector1 must expect different
                        ' exception types on DBNull: InvalidCastException from the first and
                        ' StrongTypingException from this one.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qIntSector1' in table 'pvLorvoVexPositionMstHstGetEqtHolding"& _ 
                                "Select' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Assigning Nothing stores 0, not DBNull, so clearing this column needs the
                    ' DataRow indexer with DBNull.Value.
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.qIntSector1Column) = value
                End Set
            End Property
            
        End Class
        
    End Class
    
End Namespace
