' Exposes each column of one row of the pDEVLorvoVexPositionTrnSelect table as a typed property,
' so callers can read and write fields by name instead of going through the untyped DataRow
' indexer. Every getter fetches the boxed value through the row's indexer, keyed by a DataColumn
' object taken from the row's table reference, and converts it with CType to Date, Double, Decimal
' or String. Every setter writes its argument back through the same indexer, so all values live in
' the table's column storage and the row class keeps no state of its own. No property checks for
' DBNull, so reading a cell that holds DBNull fails inside the CType conversion. Option Strict Off
' lets callers pass values of other types, which are converted implicitly at the call site before
' they reach these setters.
Option Strict Off
Option Explicit On

Namespace RS_GarleNo
    
    Partial Public Class DsProDevBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class pDEVLorvoVexPositionTrnSelectRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Date column. VB's Date is System.DateTime, so the stored value keeps its time of
            ''' day. Code that groups or compares rows by day must use the .Date part, or two rows
            ''' from the same day with different times will not match.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property RevDate() As Date
                Get
                    ' Me(column) returns the row's Default version. That is the proposed value
                    ' while the row is between BeginEdit and EndEdit, and the current value
                    ' otherwise. A deleted row has neither, so the read throws.
                    Return CType(Me(Me.tablepDEVLorvoVexPositionTrnSelect.RevDateColumn),Date)
                End Get
                Set
                    ' Writing through the indexer raises the table's ColumnChanging and
                    ' ColumnChanged events. The row state then moves from Unchanged to Modified
                    ' once the edit ends, so the change appears in GetChanges until AcceptChanges
                    ' runs.
                    Me(Me.tablepDEVLorvoVexPositionTrnSelect.RevDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String column. The getter returns the stored text as is, with no trimming or case
            ''' folding, so comparisons against it are exact unless the caller adds its own rules.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qAssetAccType() As String
                Get
                    ' Keying the indexer by the DataColumn object, rather than by the column's
                    ' name, avoids a name lookup on every read.
                    Return CType(Me(Me.tablepDEVLorvoVexPositionTrnSelect.qAssetAccTypeColumn),String)
                End Get
                Set
                    ' The setter does no validation of its own. A ReadOnly column or a deleted row
                    ' makes the indexer throw, and nothing here catches the exception.
                    Me(Me.tablepDEVLorvoVexPositionTrnSelect.qAssetAccTypeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String column, read and written the same way. Any text is stored as given. A length
            ''' limit is enforced only if the column's MaxLength is set, and a longer value then
            ''' throws ArgumentException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qCPCode() As String
                Get
                    Return CType(Me(Me.tablepDEVLorvoVexPositionTrnSelect.qCPCodeColumn),String)
                End Get
                Set
                    Me(Me.tablepDEVLorvoVexPositionTrnSelect.qCPCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Double column, so the value is binary floating point. For example, 0.1 + 0.2
            ''' evaluated as Doubles gives 0.30000000000000004, not 0.3. Rounding to a fixed number
            ''' of places is left to whoever displays or compares the price.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TranPrice() As Double
                Get
                    ' CType unboxes the stored Double. If the cell holds DBNull, the conversion
                    ' throws rather than returning 0.
                    Return CType(Me(Me.tablepDEVLorvoVexPositionTrnSelect.TranPriceColumn),Double)
                End Get
                Set
                    Me(Me.tablepDEVLorvoVexPositionTrnSelect.TranPriceColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Double column stored independently of TranPrice. Updating one never recalculates or
            ''' copies into the other.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property fTranRefPrice() As Double
                Get
                    Return CType(Me(Me.tablepDEVLorvoVexPositionTrnSelect.fTranRefPriceColumn),Double)
                End Get
                Set
                    Me(Me.tablepDEVLorvoVexPositionTrnSelect.fTranRefPriceColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Double column. Unlike Decimal, a Double accepts NaN and Infinity. For example, a
            ''' price computed as an amount divided by a zero quantity becomes Infinity and is
            ''' stored without complaint.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property WSPrice() As Double
                Get
                    Return CType(Me(Me.tablepDEVLorvoVexPositionTrnSelect.WSPriceColumn),Double)
                End Get
                Set
                    Me(Me.tablepDEVLorvoVexPositionTrnSelect.WSPriceColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Double column. Equality tests on values like this need a tolerance, because two
            ''' calculations that agree on paper can differ in the last significant digits.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property WSYTM() As Double
                Get
                    Return CType(Me(Me.tablepDEVLorvoVexPositionTrnSelect.WSYTMColumn),Double)
                End Get
                Set
                    Me(Me.tablepDEVLorvoVexPositionTrnSelect.WSYTMColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal column: base-10 storage with 28 to 29 significant digits. So 0.1D + 0.2D
            ''' gives exactly 0.3, and dividing by zero throws DivideByZeroException instead of
            ''' producing Infinity.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property WSProfit() As Decimal
                Get
                    ' CType unboxes the stored Decimal unchanged, including its scale. A value
                    ' written as 1.50 therefore reads back with two decimal places.
                    Return CType(Me(Me.tablepDEVLorvoVexPositionTrnSelect.WSProfitColumn),Decimal)
                End Get
                Set
                    ' With Option Strict Off, a caller may pass a Double here. It is narrowed to
                    ' Decimal at the call site, so any binary rounding already present in the
                    ' Double carries into the stored amount.
                    Me(Me.tablepDEVLorvoVexPositionTrnSelect.WSProfitColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal column with no sign or range check. Zero and negative amounts are stored
            ''' exactly as given.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property WSSettledValue() As Decimal
                Get
                    Return CType(Me(Me.tablepDEVLorvoVexPositionTrnSelect.WSSettledValueColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepDEVLorvoVexPositionTrnSelect.WSSettledValueColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String column stored verbatim. Under ordinal comparison, a code written in lower
            ''' case and the same code in upper case count as different values.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SettCurrency() As String
                Get
                    Return CType(Me(Me.tablepDEVLorvoVexPositionTrnSelect.SettCurrencyColumn),String)
                End Get
                Set
                    Me(Me.tablepDEVLorvoVexPositionTrnSelect.SettCurrencyColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String column. Because the value is kept as text, leading zeros survive a round trip
            ''' through this property.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qBankAccNo() As String
                Get
                    Return CType(Me(Me.tablepDEVLorvoVexPositionTrnSelect.qBankAccNoColumn),String)
                End Get
                Set
                    Me(Me.tablepDEVLorvoVexPositionTrnSelect.qBankAccNoColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String column. Like every property here, it offers no null-safe read, so callers
            ''' should guard reads with the row's IsNull(column) wherever the cell may hold DBNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PaymentEntity() As String
                Get
                    Return CType(Me(Me.tablepDEVLorvoVexPositionTrnSelect.PaymentEntityColumn),String)
                End Get
                Set
                    Me(Me.tablepDEVLorvoVexPositionTrnSelect.PaymentEntityColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String column. Setting it looks up nothing in other tables. A value that matches no
            ''' other record is accepted unless a constraint on the DataSet rejects it while
            ''' constraints are enforced.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qStockCode() As String
                Get
                    Return CType(Me(Me.tablepDEVLorvoVexPositionTrnSelect.qStockCodeColumn),String)
                End Get
                Set
                    Me(Me.tablepDEVLorvoVexPositionTrnSelect.qStockCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String column. The CType in the getter does not change a stored String; it only
            ''' gives the Object returned by the indexer a static type.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ContractNote() As String
                Get
                    Return CType(Me(Me.tablepDEVLorvoVexPositionTrnSelect.ContractNoteColumn),String)
                End Get
                Set
                    Me(Me.tablepDEVLorvoVexPositionTrnSelect.ContractNoteColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Double column. In VB, multiplying a Decimal amount such as CostFC by this Double
            ''' yields a Double, so converting the product back into a Decimal column can carry
            ''' binary rounding. Converting the rate with CDec first keeps the arithmetic in
            ''' Decimal.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ExchgRateSF() As Double
                Get
                    Return CType(Me(Me.tablepDEVLorvoVexPositionTrnSelect.ExchgRateSFColumn),Double)
                End Get
                Set
                    Me(Me.tablepDEVLorvoVexPositionTrnSelect.ExchgRateSFColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Double column with no range check. Negative values, zero and large values are all
            ''' stored, and the scale a caller uses is not verified here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TranYTM() As Double
                Get
                    Return CType(Me(Me.tablepDEVLorvoVexPositionTrnSelect.TranYTMColumn),Double)
                End Get
                Set
                    Me(Me.tablepDEVLorvoVexPositionTrnSelect.TranYTMColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal column, which keeps products exact. For example, 100.10D * 3 gives 300.30
            ''' with no binary error, which Double arithmetic on non-integral values does not
            ''' guarantee.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UnitFaceValue() As Decimal
                Get
                    Return CType(Me(Me.tablepDEVLorvoVexPositionTrnSelect.UnitFaceValueColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepDEVLorvoVexPositionTrnSelect.UnitFaceValueColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal column. The setter reads no other row or column, so whatever value the
            ''' caller computes is stored as is, and nothing here accumulates across rows.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CummFV() As Decimal
                Get
                    Return CType(Me(Me.tablepDEVLorvoVexPositionTrnSelect.CummFVColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepDEVLorvoVexPositionTrnSelect.CummFVColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal column that shares a name stem with CostFC below but is a separate cell.
            ''' Neither property reads the other, so any conversion between them is left to callers.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CostSC() As Decimal
                Get
                    Return CType(Me(Me.tablepDEVLorvoVexPositionTrnSelect.CostSCColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepDEVLorvoVexPositionTrnSelect.CostSCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal column. Setting it leaves CostSC unchanged, so callers that keep both must
            ''' write both. Doing so between BeginEdit and EndEdit means RowChanged listeners see
            ''' the two updates as one change.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CostFC() As Decimal
                Get
                    Return CType(Me(Me.tablepDEVLorvoVexPositionTrnSelect.CostFCColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepDEVLorvoVexPositionTrnSelect.CostFCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal column. As a value type, the property can never return Nothing; the only
            ''' empty state is DBNull in the cell, and that makes this getter throw.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CummCost() As Decimal
                Get
                    Return CType(Me(Me.tablepDEVLorvoVexPositionTrnSelect.CummCostColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepDEVLorvoVexPositionTrnSelect.CummCostColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal column. Its value is not derived from the fee columns further down, so
            ''' amounts that do not reconcile with those fees are still accepted.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SCGrossProceed() As Decimal
                Get
                    Return CType(Me(Me.tablepDEVLorvoVexPositionTrnSelect.SCGrossProceedColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepDEVLorvoVexPositionTrnSelect.SCGrossProceedColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal amount, followed by the String column AccSCControl. They are separate cells,
            ''' and writing one never fills in the other.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TranSCControl() As Decimal
                Get
                    Return CType(Me(Me.tablepDEVLorvoVexPositionTrnSelect.TranSCControlColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepDEVLorvoVexPositionTrnSelect.TranSCControlColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String column that sits beside the TranSCControl amount. It is stored as plain text
            ''' and checked against nothing when set.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AccSCControl() As String
                Get
                    Return CType(Me(Me.tablepDEVLorvoVexPositionTrnSelect.AccSCControlColumn),String)
                End Get
                Set
                    Me(Me.tablepDEVLorvoVexPositionTrnSelect.AccSCControlColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal column. No relation to SCGrossProceed is computed here: storing 1000.00
            ''' there and 987.50 here are two independent writes, and nothing checks the difference.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SCNetProceed() As Decimal
                Get
                    Return CType(Me(Me.tablepDEVLorvoVexPositionTrnSelect.SCNetProceedColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepDEVLorvoVexPositionTrnSelect.SCNetProceedColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String column next to SCNetProceed. It is read and written through the same indexer
            ''' pattern, with no validation.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AccSCNetProceed() As String
                Get
                    Return CType(Me(Me.tablepDEVLorvoVexPositionTrnSelect.AccSCNetProceedColumn),String)
                End Get
                Set
                    Me(Me.tablepDEVLorvoVexPositionTrnSelect.AccSCNetProceedColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal column. Like each Decimal setter here, it accepts any value, including zero
            ''' and negatives, and only column constraints or ColumnChanging handlers can reject
            ''' one.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TranProceed() As Decimal
                Get
                    Return CType(Me(Me.tablepDEVLorvoVexPositionTrnSelect.TranProceedColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepDEVLorvoVexPositionTrnSelect.TranProceedColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String column stored verbatim beside TranProceed. Updating the amount does not touch
            ''' this text.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AccProceed() As String
                Get
                    Return CType(Me(Me.tablepDEVLorvoVexPositionTrnSelect.AccProceedColumn),String)
                End Get
                Set
                    Me(Me.tablepDEVLorvoVexPositionTrnSelect.AccProceedColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal column. With Option Strict Off, an Integer or Long argument widens to
            ''' Decimal without loss, but a Double argument is narrowed at the call site.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TranBuyCapital() As Decimal
                Get
                    Return CType(Me(Me.tablepDEVLorvoVexPositionTrnSelect.TranBuyCapitalColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepDEVLorvoVexPositionTrnSelect.TranBuyCapitalColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String column. It is an independent cell next to TranBuyCapital, written and read
            ''' without any cross-check.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AccCapital() As String
                Get
                    Return CType(Me(Me.tablepDEVLorvoVexPositionTrnSelect.AccCapitalColumn),String)
                End Get
                Set
                    Me(Me.tablepDEVLorvoVexPositionTrnSelect.AccCapitalColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal column. Its getter unboxes, so an unset cell holding DBNull throws instead
            ''' of reading as zero.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TranIncome() As Decimal
                Get
                    Return CType(Me(Me.tablepDEVLorvoVexPositionTrnSelect.TranIncomeColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepDEVLorvoVexPositionTrnSelect.TranIncomeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String column stored as given. Comparisons against it are exact text comparisons.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AccTI() As String
                Get
                    Return CType(Me(Me.tablepDEVLorvoVexPositionTrnSelect.AccTIColumn),String)
                End Get
                Set
                    Me(Me.tablepDEVLorvoVexPositionTrnSelect.AccTIColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal column. The sign is whatever the caller assigns, and this property does not
            ''' interpret it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TranGains() As Decimal
                Get
                    Return CType(Me(Me.tablepDEVLorvoVexPositionTrnSelect.TranGainsColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepDEVLorvoVexPositionTrnSelect.TranGainsColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String column beside TranGains. The pairing exists only in column order; no code
            ''' here links the two.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AccGain() As String
                Get
                    Return CType(Me(Me.tablepDEVLorvoVexPositionTrnSelect.AccGainColumn),String)
                End Get
                Set
                    Me(Me.tablepDEVLorvoVexPositionTrnSelect.AccGainColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal column. Exact base-10 storage means repeated additions, such as adding 0.01
            ''' a hundred times, total exactly 1.00.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TranAmortAccre() As Decimal
                Get
                    Return CType(Me(Me.tablepDEVLorvoVexPositionTrnSelect.TranAmortAccreColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepDEVLorvoVexPositionTrnSelect.TranAmortAccreColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String column next to TranAmortAccre. It is written independently of that amount.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AccAmortAccre() As String
                Get
                    Return CType(Me(Me.tablepDEVLorvoVexPositionTrnSelect.AccAmortAccreColumn),String)
                End Get
                Set
                    Me(Me.tablepDEVLorvoVexPositionTrnSelect.AccAmortAccreColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal column. The getter fails on DBNull like the others, so callers reading rows
            ''' that may not have this value should test IsNull first.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TranPreAcq() As Decimal
                Get
                    Return CType(Me(Me.tablepDEVLorvoVexPositionTrnSelect.TranPreAcqColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepDEVLorvoVexPositionTrnSelect.TranPreAcqColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String column stored verbatim. No format or length is imposed beyond the column's
            ''' own MaxLength.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AccPreAcq() As String
                Get
                    Return CType(Me(Me.tablepDEVLorvoVexPositionTrnSelect.AccPreAcqColumn),String)
                End Get
                Set
                    Me(Me.tablepDEVLorvoVexPositionTrnSelect.AccPreAcqColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal column. Its value is not summed from the individual fee properties below, so
            ''' totals and parts are kept consistent only by the caller.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TranExpenses() As Decimal
                Get
                    Return CType(Me(Me.tablepDEVLorvoVexPositionTrnSelect.TranExpensesColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepDEVLorvoVexPositionTrnSelect.TranExpensesColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String column beside TranExpenses. It is set separately and never derived from the
            ''' amount.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AccExpenses() As String
                Get
                    Return CType(Me(Me.tablepDEVLorvoVexPositionTrnSelect.AccExpensesColumn),String)
                End Get
                Set
                    Me(Me.tablepDEVLorvoVexPositionTrnSelect.AccExpensesColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal column. Being Decimal, it cannot hold NaN or Infinity; a Double result of
            ''' that kind cannot be converted to Decimal and throws.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TranFXGnL() As Decimal
                Get
                    Return CType(Me(Me.tablepDEVLorvoVexPositionTrnSelect.TranFXGnLColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepDEVLorvoVexPositionTrnSelect.TranFXGnLColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String column next to TranFXGnL. Like the other text columns here, it is returned
            ''' exactly as stored.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AccFXGnL() As String
                Get
                    Return CType(Me(Me.tablepDEVLorvoVexPositionTrnSelect.AccFXGnLColumn),String)
                End Get
                Set
                    Me(Me.tablepDEVLorvoVexPositionTrnSelect.AccFXGnLColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String column. Any text is accepted, and no meaning is attached to particular values
            ''' by this class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MarriedDeal() As String
                Get
                    Return CType(Me(Me.tablepDEVLorvoVexPositionTrnSelect.MarriedDealColumn),String)
                End Get
                Set
                    Me(Me.tablepDEVLorvoVexPositionTrnSelect.MarriedDealColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal column, the first of a run of fee and tax amounts. Each is its own cell, and
            ''' none of these setters recalculates a total.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BrokerageFee() As Decimal
                Get
                    Return CType(Me(Me.tablepDEVLorvoVexPositionTrnSelect.BrokerageFeeColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepDEVLorvoVexPositionTrnSelect.BrokerageFeeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal column with no range check. A zero or negative fee is stored as given.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ClearingFee() As Decimal
                Get
                    Return CType(Me(Me.tablepDEVLorvoVexPositionTrnSelect.ClearingFeeColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepDEVLorvoVexPositionTrnSelect.ClearingFeeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal column. Assigning a Double literal such as 12.345 under Option Strict Off
            ''' converts it to Decimal before the setter runs.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property StampDuty() As Decimal
                Get
                    ' The getter returns the Default version, so during an open edit it shows the
                    ' new value before EndEdit has committed it.
                    Return CType(Me(Me.tablepDEVLorvoVexPositionTrnSelect.StampDutyColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepDEVLorvoVexPositionTrnSelect.StampDutyColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal column. It is independent of the named fee columns, and nothing here checks
            ''' for overlap between them.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property OtherFee() As Decimal
                Get
                    Return CType(Me(Me.tablepDEVLorvoVexPositionTrnSelect.OtherFeeColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepDEVLorvoVexPositionTrnSelect.OtherFeeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal column. The amount is stored as given and is not computed from any rate or
            ''' base amount.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property VAT() As Decimal
                Get
                    Return CType(Me(Me.tablepDEVLorvoVexPositionTrnSelect.VATColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepDEVLorvoVexPositionTrnSelect.VATColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal column stored separately from VAT. Setting one leaves the other as it was.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property VATF() As Decimal
                Get
                    Return CType(Me(Me.tablepDEVLorvoVexPositionTrnSelect.VATFColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepDEVLorvoVexPositionTrnSelect.VATFColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal column. It is read and written through the same unboxing getter and indexer
            ''' setter as the other amounts.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SalesTax() As Decimal
                Get
                    Return CType(Me(Me.tablepDEVLorvoVexPositionTrnSelect.SalesTaxColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepDEVLorvoVexPositionTrnSelect.SalesTaxColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal column. Exact storage keeps small amounts, such as 0.0027 on a base of 1000,
            ''' from picking up binary rounding.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TransactionLevy() As Decimal
                Get
                    ' Unboxing in CType requires the cell to hold a Decimal or DBNull-free value;
                    ' the column's DataType guarantees the former whenever the cell is set.
                    Return CType(Me(Me.tablepDEVLorvoVexPositionTrnSelect.TransactionLevyColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepDEVLorvoVexPositionTrnSelect.TransactionLevyColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal column with no sign restriction. A reversal can be stored as a negative
            ''' amount.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property GSTRevCharge() As Decimal
                Get
                    Return CType(Me(Me.tablepDEVLorvoVexPositionTrnSelect.GSTRevChargeColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepDEVLorvoVexPositionTrnSelect.GSTRevChargeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal column. It has the same name stem as CustodianFeeFC below but is stored
            ''' separately and never converted from it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CustodianFeeCC() As Decimal
                Get
                    Return CType(Me(Me.tablepDEVLorvoVexPositionTrnSelect.CustodianFeeCCColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepDEVLorvoVexPositionTrnSelect.CustodianFeeCCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal column. Setting it does not update CustodianFeeCC; callers keeping both must
            ''' write both.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CustodianFeeFC() As Decimal
                Get
                    Return CType(Me(Me.tablepDEVLorvoVexPositionTrnSelect.CustodianFeeFCColumn),Decimal)
                End Get
                Set
                    ' A write here fires ColumnChanging first, so a handler on the table can
                    ' inspect or reject the proposed value before it is stored.
                    Me(Me.tablepDEVLorvoVexPositionTrnSelect.CustodianFeeFCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String column. The value is stored as text and checked against no other table unless
            ''' a DataSet relation does so.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CustodianCode() As String
                Get
                    Return CType(Me(Me.tablepDEVLorvoVexPositionTrnSelect.CustodianCodeColumn),String)
                End Get
                Set
                    Me(Me.tablepDEVLorvoVexPositionTrnSelect.CustodianCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String column stored verbatim. It is independent of CustCreditGL, and nothing here
            ''' stops the two from holding the same value.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CustDebitGL() As String
                Get
                    Return CType(Me(Me.tablepDEVLorvoVexPositionTrnSelect.CustDebitGLColumn),String)
                End Get
                Set
                    Me(Me.tablepDEVLorvoVexPositionTrnSelect.CustDebitGLColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String column. It is read and written without cross-checks against CustDebitGL or
            ''' any other column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CustCreditGL() As String
                Get
                    Return CType(Me(Me.tablepDEVLorvoVexPositionTrnSelect.CustCreditGLColumn),String)
                End Get
                Set
                    Me(Me.tablepDEVLorvoVexPositionTrnSelect.CustCreditGLColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String column. Uniqueness is not enforced here; it is enforced only if the table
            ''' declares a unique constraint on this column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CustSettleID() As String
                Get
                    Return CType(Me(Me.tablepDEVLorvoVexPositionTrnSelect.CustSettleIDColumn),String)
                End Get
                Set
                    Me(Me.tablepDEVLorvoVexPositionTrnSelect.CustSettleIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String column stored as given. A code differing only in letter case is a different
            ''' value under ordinal comparison, as with SettCurrency.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CustCurrency() As String
                Get
                    Return CType(Me(Me.tablepDEVLorvoVexPositionTrnSelect.CustCurrencyColumn),String)
                End Get
                Set
                    ' This is the last property setter. Like the others, it changes only this
                    ' cell, and the row state becomes Modified through the indexer, not through
                    ' any code here.
                    Me(Me.tablepDEVLorvoVexPositionTrnSelect.CustCurrencyColumn) = value
                End Set
            End Property
            
        End Class
        
    End Class
    
End Namespace
