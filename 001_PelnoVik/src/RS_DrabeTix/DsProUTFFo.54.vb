Option Strict Off
Option Explicit On

Imports System

Namespace RS_DrabeTix
Partial Public Class DsProUTFFo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class aaUTFTransactionLimitCalsavoRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' MaxAmt reaches its cell through the MaxAmtColumn object, so the indexer never searches
        ''' the columns by name. CType from Object here runs VB's Conversions.ToDecimal. A boxed
        ''' Double, Integer or numeric String found in the cell is converted rather than rejected,
        ''' and only DBNull or a value VB cannot turn into a number makes the read throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MaxAmt() As Decimal
            Get
                ' CType from Object follows VB conversion rules, so a DBNull cell fails here with
                ' InvalidCastException, not StrongTypingException. A caller that may see an unset
                ' limit has to test the cell with IsNull before reading it.
                Return CType(Me(Me.tableaaUTFTransactionLimitCalsavo.MaxAmtColumn),Decimal)
            End Get
            Set
                ' The DataRow indexer converts the value to the column's DataType and raises
                ' ColumnChanging and ColumnChanged. Read-only columns or constraints on the table
                ' can make this assignment throw.
                Me(Me.tableaaUTFTransactionLimitCalsavo.MaxAmtColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class UTFEntryViewRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Friend keeps construction inside this assembly. Rows are built from a DataRowBuilder
        ''' that the owning table supplies, as happens when DataTable.NewRow is called.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' The base constructor attaches the row to the table held by the builder. Me.Table is
            ' only available after this call, so it has to come before the cast below.
            MyBase.New(rb)
            ' The cast throws InvalidCastException if the builder belongs to any other table type.
            ' A mismatch therefore fails when the row is created, not on first property access.
            Me.tableUTFEntryView = CType(Me.Table,UTFEntryViewDataTable)
        End Sub
        
        ''' <summary>
        ''' Every property of this row follows one pattern. The getter casts the cell with CType and
        ''' the setter writes through the same column object, and both reach it through
        ''' tableUTFEntryView, which the constructor assigns once. No property reads or writes any
        ''' column but its own, so related values stay in step only if callers set them together.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qUTFTrnID() As String
            Get
                ' The indexer reads the Current version of the cell. On a row that has been
                ' deleted and not yet accepted it throws DeletedRowInaccessibleException. A DBNull
                ' cell throws InvalidCastException, whereas DataRow.Field(Of String) would return
                ' Nothing. The same applies to every unwrapped String getter of this row.
                Return CType(Me(Me.tableUTFEntryView.qUTFTrnIDColumn),String)
            End Get
            Set
                ' Assigning to an Unchanged row through the indexer moves it to Modified. Inside
                ' BeginEdit the value stays Proposed until EndEdit, so column validation can be
                ' deferred to that point.
                Me(Me.tableUTFEntryView.qUTFTrnIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' qUTFOrderID is read and written independently of qUTFTrnID, so setting one leaves the
        ''' other cell as it was.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qUTFOrderID() As String
            Get
                ' CType from Object calls Conversions.ToString, so a non-String value in the cell
                ' would come back formatted as text. Only DBNull and types VB cannot convert make
                ' this read throw.
                Return CType(Me(Me.tableUTFEntryView.qUTFOrderIDColumn),String)
            End Get
            Set
                ' After this write, RejectChanges on the row restores the value held at the last
                ' AcceptChanges. AcceptChanges instead makes the new value the Original one.
                Me(Me.tableUTFEntryView.qUTFOrderIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qTrnCode() As String
            Get
                ' Reading never changes RowState. Only writes, Delete, AcceptChanges and
                ' RejectChanges do, so calling getters in a loop leaves the result of GetChanges
                ' unaffected.
                Return CType(Me(Me.tableUTFEntryView.qTrnCodeColumn),String)
            End Get
            Set
                ' A ColumnChanging handler sees this value as ProposedValue. It may replace the
                ' value, or throw to cancel the write before it reaches the cell.
                Me(Me.tableUTFEntryView.qTrnCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                ' Inside BeginEdit this read returns the Proposed value written so far, not the
                ' Current one, because the indexer reads the row's default version.
                Return CType(Me(Me.tableUTFEntryView.qFundCodeColumn),String)
            End Get
            Set
                ' If the column sets MaxLength and the string is longer, this write throws
                ' ArgumentException.
                Me(Me.tableUTFEntryView.qFundCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' qStockCode and StockName are separate cells, and writing one never updates the other. Of
        ''' the two, StockName is the one whose DBNull read is rewrapped as StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                ' A row made by NewRow but not yet added to the table is Detached and can still be
                ' read here. Its cells hold the column's DefaultValue, or DBNull when none is set,
                ' so reading an unset qStockCode on such a row throws InvalidCastException.
                Return CType(Me(Me.tableUTFEntryView.qStockCodeColumn),String)
            End Get
            Set
                ' On a Detached row this write stays in the Proposed version until Rows.Add, and
                ' unique and foreign key constraints are checked only when that Add runs.
                Me(Me.tableUTFEntryView.qStockCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qAgentCode() As String
            Get
                ' To read the value from before pending changes, pass DataRowVersion.Original to
                ' the row indexer together with this column, because the property always reads the
                ' default version.
                Return CType(Me(Me.tableUTFEntryView.qAgentCodeColumn),String)
            End Get
            Set
                ' An Added row has no Original version until AcceptChanges, so asking for one
                ' after this write throws VersionNotFoundException.
                Me(Me.tableUTFEntryView.qAgentCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCampaignCode() As String
            Get
                Return CType(Me(Me.tableUTFEntryView.qCampaignCodeColumn),String)
            End Get
            Set
                ' If this column belongs to a UniqueConstraint, writing a value that another row
                ' already holds throws ConstraintException while the DataSet's EnforceConstraints
                ' is True.
                Me(Me.tableUTFEntryView.qCampaignCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qChargeCode() As String
            Get
                Return CType(Me(Me.tableUTFEntryView.qChargeCodeColumn),String)
            End Get
            Set
                ' A DataView sorted or filtered on this column re-evaluates the row after the
                ' write, so the row can move within the view or drop out of it.
                Me(Me.tableUTFEntryView.qChargeCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' TradeDate holds a boxed DateTime. CType here calls Conversions.ToDate, which would also
        ''' parse a String cell using the current culture, so the same text can read differently
        ''' under other regional settings.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TradeDate() As Date
            Get
                ' Date is a value type, so a DBNull cell cannot come back as Nothing, and the read
                ' throws InvalidCastException instead. The same holds for ValueDate,
                ' ExpSettleDate, SettleDate, ApprovedDate, DealerKeyInDate, CancelDate and
                ' KeyInDate.
                Return CType(Me(Me.tableUTFEntryView.TradeDateColumn),Date)
            End Get
            Set
                ' A Date variable cannot hold Nothing. Assigning Nothing to it gives
                ' Date.MinValue, and this setter would store that value, not DBNull.
                Me(Me.tableUTFEntryView.TradeDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValueDate() As Date
            Get
                ' Comparisons between these Date properties include the time of day, so two values
                ' on the same calendar day with different times are not equal. Compare their Date
                ' parts when only the day matters.
                Return CType(Me(Me.tableUTFEntryView.ValueDateColumn),Date)
            End Get
            Set
                ' This setter itself does no conversion between local time and UTC. The Date is
                ' passed to the cell with the Kind the caller gave it.
                Me(Me.tableUTFEntryView.ValueDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExpSettleDate() As Date
            Get
                ' Subtracting two of these, as in ExpSettleDate - TradeDate, gives a TimeSpan. A
                ' gap of two days and six hours has Days = 2 and TotalDays = 2.25.
                Return CType(Me(Me.tableUTFEntryView.ExpSettleDateColumn),Date)
            End Get
            Set
                Me(Me.tableUTFEntryView.ExpSettleDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettleDate() As Date
            Get
                ' SettleDate and ExpSettleDate are separate cells. Neither getter falls back to
                ' the other when its own cell is DBNull; each of them throws.
                Return CType(Me(Me.tableUTFEntryView.SettleDateColumn),Date)
            End Get
            Set
                Me(Me.tableUTFEntryView.SettleDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' SettleMethod is plain text, so tests against it are string comparisons, and nothing here
        ''' checks the value against a fixed set.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettleMethod() As String
            Get
                Return CType(Me(Me.tableUTFEntryView.SettleMethodColumn),String)
            End Get
            Set
                Me(Me.tableUTFEntryView.SettleMethodColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' qBankAccNo is held as a String, so leading zeros in the stored text are kept. Converting
        ''' it to a number would drop them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qBankAccNo() As String
            Get
                Return CType(Me(Me.tableUTFEntryView.qBankAccNoColumn),String)
            End Get
            Set
                Me(Me.tableUTFEntryView.qBankAccNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCPCode() As String
            Get
                Return CType(Me(Me.tableUTFEntryView.qCPCodeColumn),String)
            End Get
            Set
                Me(Me.tableUTFEntryView.qCPCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' In VB, = on Strings treats Nothing and an empty string as equal when ReconKey is matched
        ''' as text. A DBNull cell never reaches such a comparison, because the getter throws first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ReconKey() As String
            Get
                Return CType(Me(Me.tableUTFEntryView.ReconKeyColumn),String)
            End Get
            Set
                Me(Me.tableUTFEntryView.ReconKeyColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' OrderUnit is Decimal. Its range ends near 7.9E28, and Decimal arithmetic raises
        ''' OverflowException past that point rather than wrapping.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OrderUnit() As Decimal
            Get
                ' Decimal keeps base-ten amounts exact, for example 0.1D + 0.2D equals 0.3D. A
                ' DBNull cell throws InvalidCastException here rather than reading as zero, and
                ' the same is true for every Decimal amount of this row.
                Return CType(Me(Me.tableUTFEntryView.OrderUnitColumn),Decimal)
            End Get
            Set
                ' Decimal keeps the scale it is written with. 1.50D and 1.5D are equal, but
                ' ToString gives 1.50 and 1.5, so the displayed text can differ for equal amounts.
                Me(Me.tableUTFEntryView.OrderUnitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OrderProceed() As Decimal
            Get
                ' This read uses the same Conversions.ToDecimal path as MaxAmt, so a numeric
                ' String in the cell would be parsed with the current culture's separators.
                Return CType(Me(Me.tableUTFEntryView.OrderProceedColumn),Decimal)
            End Get
            Set
                ' This setter writes OrderProceed alone, and no other amount of the row is
                ' recalculated from it.
                Me(Me.tableUTFEntryView.OrderProceedColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CDec keeps at most 15 significant digits of a Double, so CDec(0.1R + 0.2R) gives exactly
        ''' 0.3D. That cut is what brings a Double product back to a clean Decimal.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TranPrice() As Double
            Get
                ' Double is binary floating point, so 0.1R + 0.2R gives 0.30000000000000004. In
                ' VB, Decimal times Double yields Double, so TranUnit * TranPrice is a Double and
                ' has to go through CDec and explicit rounding before it is compared with or
                ' stored into a Decimal amount.
                Return CType(Me(Me.tableUTFEntryView.TranPriceColumn),Double)
            End Get
            Set
                ' The Double setter accepts NaN and Infinity, since both are valid Double values.
                ' Any range rule for the price has to come from the column or from the caller.
                Me(Me.tableUTFEntryView.TranPriceColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' With TranUnit 3D and TranPrice 1.1R, TranUnit * TranPrice is the Double
        ''' 3.3000000000000003, and CDec of that product gives 3.3D.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TranUnit() As Decimal
            Get
                Return CType(Me(Me.tableUTFEntryView.TranUnitColumn),Decimal)
            End Get
            Set
                Me(Me.tableUTFEntryView.TranUnitColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Math.Round on a Decimal defaults to banker's rounding. Math.Round(2.345D, 2) is 2.34 and
        ''' Math.Round(2.355D, 2) is 2.36, while MidpointRounding.AwayFromZero turns the first into
        ''' 2.35. The amount stored here keeps whatever rounding the caller applied.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GrossProceed() As Decimal
            Get
                Return CType(Me(Me.tableUTFEntryView.GrossProceedColumn),Decimal)
            End Get
            Set
                ' Setting GrossProceed leaves TranCost and NetProceed untouched, because each of
                ' these setters writes only its own column.
                Me(Me.tableUTFEntryView.GrossProceedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TranCost() As Decimal
            Get
                Return CType(Me(Me.tableUTFEntryView.TranCostColumn),Decimal)
            End Get
            Set
                Me(Me.tableUTFEntryView.TranCostColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' NetProceed is read from its own cell and is not computed from other columns, so it
        ''' reflects only what was last written or loaded.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NetProceed() As Decimal
            Get
                Return CType(Me(Me.tableUTFEntryView.NetProceedColumn),Decimal)
            End Get
            Set
                Me(Me.tableUTFEntryView.NetProceedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UpfrontRate() As Double
            Get
                ' Held as Double, so any charge derived from this rate carries binary rounding.
                ' With Option Strict Off, an implicit narrowing assignment of a Double product to
                ' a Decimal property compiles without a warning.
                Return CType(Me(Me.tableUTFEntryView.UpfrontRateColumn),Double)
            End Get
            Set
                ' Changing the rate does not recompute UpfrontCharge. That cell keeps its old
                ' amount until it is written.
                Me(Me.tableUTFEntryView.UpfrontRateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' UpfrontCharge is Decimal while UpfrontRate is Double. An amount built from the two
        ''' crosses types, so it needs an explicit conversion and rounding step before it is stored
        ''' here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UpfrontCharge() As Decimal
            Get
                Return CType(Me(Me.tableUTFEntryView.UpfrontChargeColumn),Decimal)
            End Get
            Set
                Me(Me.tableUTFEntryView.UpfrontChargeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Like the other amounts, CpgUpFrAmt throws on a DBNull cell instead of reading as zero.
        ''' Summing it across rows therefore needs an IsNull test per row, or DataTable.Compute,
        ''' whose aggregates skip DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CpgUpFrAmt() As Decimal
            Get
                Return CType(Me(Me.tableUTFEntryView.CpgUpFrAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tableUTFEntryView.CpgUpFrAmtColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' UpfrontRebate stores the sign exactly as written, and nothing here forces it to be
        ''' positive or negative.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UpfrontRebate() As Decimal
            Get
                Return CType(Me(Me.tableUTFEntryView.UpfrontRebateColumn),Decimal)
            End Get
            Set
                Me(Me.tableUTFEntryView.UpfrontRebateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' BankCharges is a separate cell from TranCost, and neither setter adds one into the
        ''' other.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BankCharges() As Decimal
            Get
                Return CType(Me(Me.tableUTFEntryView.BankChargesColumn),Decimal)
            End Get
            Set
                Me(Me.tableUTFEntryView.BankChargesColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This property applies no rate. It reads and writes the stored amount as given.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTAmount() As Decimal
            Get
                Return CType(Me(Me.tableUTFEntryView.GSTAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableUTFEntryView.GSTAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BaseCommRate() As Double
            Get
                ' Double like UpfrontRate, so the same rounding applies to any commission amount
                ' derived from this rate.
                Return CType(Me(Me.tableUTFEntryView.BaseCommRateColumn),Double)
            End Get
            Set
                Me(Me.tableUTFEntryView.BaseCommRateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' With Option Strict Off, BaseCommAmt = amount * BaseCommRate compiles even though the
        ''' product is Double. The implicit conversion keeps at most 15 significant digits and does
        ''' not round to any fixed number of decimal places.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BaseCommAmt() As Decimal
            Get
                Return CType(Me(Me.tableUTFEntryView.BaseCommAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tableUTFEntryView.BaseCommAmtColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CpgCommAmt sits beside BaseCommAmt and CommAdj. The row holds all three as stored values
        ''' and computes no total of them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CpgCommAmt() As Decimal
            Get
                Return CType(Me(Me.tableUTFEntryView.CpgCommAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tableUTFEntryView.CpgCommAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CommAdj() As Decimal
            Get
                Return CType(Me(Me.tableUTFEntryView.CommAdjColumn),Decimal)
            End Get
            Set
                ' CommAdj may be written as a negative Decimal, and the setter passes any Decimal
                ' through unchanged.
                Me(Me.tableUTFEntryView.CommAdjColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' SwitchFee and TransferFee are separate cells, so writing one never changes the other.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SwitchFee() As Decimal
            Get
                Return CType(Me(Me.tableUTFEntryView.SwitchFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tableUTFEntryView.SwitchFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TransferFee() As Decimal
            Get
                Return CType(Me(Me.tableUTFEntryView.TransferFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tableUTFEntryView.TransferFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExchgRateSF() As Double
            Get
                ' Double, so an amount converted by this rate becomes a Double and loses Decimal
                ' exactness until it is converted back.
                Return CType(Me(Me.tableUTFEntryView.ExchgRateSFColumn),Double)
            End Get
            Set
                ' Dividing by this rate, as in 1 / ExchgRateSF, gives Infinity when the stored
                ' rate is zero, not an error, because Double division by zero does not throw.
                Me(Me.tableUTFEntryView.ExchgRateSFColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ThirdPartyRefId is returned as stored, and the getter neither trims nor validates it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ThirdPartyRefId() As String
            Get
                Return CType(Me(Me.tableUTFEntryView.ThirdPartyRefIdColumn),String)
            End Get
            Set
                Me(Me.tableUTFEntryView.ThirdPartyRefIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EPFTransactionCode() As String
            Get
                Return CType(Me(Me.tableUTFEntryView.EPFTransactionCodeColumn),String)
            End Get
            Set
                Me(Me.tableUTFEntryView.EPFTransactionCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ReleaseControl is a String, not a Boolean, so any flag meaning it carries lives in the
        ''' text written to it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ReleaseControl() As String
            Get
                Return CType(Me(Me.tableUTFEntryView.ReleaseControlColumn),String)
            End Get
            Set
                Me(Me.tableUTFEntryView.ReleaseControlColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' For a non-DBNull cell, Conversions.ToBoolean turns any nonzero number into True and
        ''' parses a String holding True or False. A numeric or text cell therefore reads without
        ''' error.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FullRedemption() As Boolean
            Get
                ' Boolean is a value type, so a DBNull cell throws InvalidCastException rather
                ' than reading as False.
                Return CType(Me(Me.tableUTFEntryView.FullRedemptionColumn),Boolean)
            End Get
            Set
                ' Writing False stores a Boolean False, which is distinct from DBNull, so an
                ' IsNull test sees the cell as set.
                Me(Me.tableUTFEntryView.FullRedemptionColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Remarks returns the text unchanged, and an empty string counts as a set value rather
        ''' than null.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Remarks() As String
            Get
                Return CType(Me(Me.tableUTFEntryView.RemarksColumn),String)
            End Get
            Set
                Me(Me.tableUTFEntryView.RemarksColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Uploaded is typed String, so a test on it compares text rather than a Boolean, and a
        ''' DBNull cell throws before any comparison runs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Uploaded() As String
            Get
                Return CType(Me(Me.tableUTFEntryView.UploadedColumn),String)
            End Get
            Set
                Me(Me.tableUTFEntryView.UploadedColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ErrDesc is stored as any text the column permits and returned unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ErrDesc() As String
            Get
                Return CType(Me(Me.tableUTFEntryView.ErrDescColumn),String)
            End Get
            Set
                Me(Me.tableUTFEntryView.ErrDescColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' qBreachID and qOrderBreachID are different columns, and each property reads only its
        ''' own.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qBreachID() As String
            Get
                Return CType(Me(Me.tableUTFEntryView.qBreachIDColumn),String)
            End Get
            Set
                Me(Me.tableUTFEntryView.qBreachIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' qApprovalID and ApprovedDate are written independently, so one can be set while the
        ''' other cell is still DBNull. Reading the unset one throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qApprovalID() As String
            Get
                Return CType(Me(Me.tableUTFEntryView.qApprovalIDColumn),String)
            End Get
            Set
                Me(Me.tableUTFEntryView.qApprovalIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ApprovedDate() As Date
            Get
                Return CType(Me(Me.tableUTFEntryView.ApprovedDateColumn),Date)
            End Get
            Set
                Me(Me.tableUTFEntryView.ApprovedDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qUTFGroupID() As String
            Get
                Return CType(Me(Me.tableUTFEntryView.qUTFGroupIDColumn),String)
            End Get
            Set
                Me(Me.tableUTFEntryView.qUTFGroupIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qOrderBreachID() As String
            Get
                Return CType(Me(Me.tableUTFEntryView.qOrderBreachIDColumn),String)
            End Get
            Set
                Me(Me.tableUTFEntryView.qOrderBreachIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ExcludeCost lives in its own cell, and the TranCost getter does not consult it, so it
        ''' changes no amount read from this row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExcludeCost() As Boolean
            Get
                ' Like FullRedemption, a DBNull cell throws here instead of defaulting to False.
                Return CType(Me(Me.tableUTFEntryView.ExcludeCostColumn),Boolean)
            End Get
            Set
                Me(Me.tableUTFEntryView.ExcludeCostColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DealerKeyInDate and DealerKeyInBy are separate cells, and setting one does not stamp the
        ''' other.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DealerKeyInDate() As Date
            Get
                Return CType(Me(Me.tableUTFEntryView.DealerKeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableUTFEntryView.DealerKeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DealerKeyInBy() As String
            Get
                Return CType(Me(Me.tableUTFEntryView.DealerKeyInByColumn),String)
            End Get
            Set
                Me(Me.tableUTFEntryView.DealerKeyInByColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' To find rows with an unset CancelDate without calling this getter, use DataTable.Select
        ''' with the filter CancelDate IS NULL, which returns them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CancelDate() As Date
            Get
                Return CType(Me(Me.tableUTFEntryView.CancelDateColumn),Date)
            End Get
            Set
                Me(Me.tableUTFEntryView.CancelDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CancelBy is not tied to CancelDate here, so both must be written for the row to carry
        ''' both values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CancelBy() As String
            Get
                Return CType(Me(Me.tableUTFEntryView.CancelByColumn),String)
            End Get
            Set
                Me(Me.tableUTFEntryView.CancelByColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' KeyInDate is not filled in by this property. A new row holds the column's DefaultValue,
        ''' or DBNull when none is set, until a caller writes it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableUTFEntryView.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableUTFEntryView.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableUTFEntryView.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableUTFEntryView.KeyInByColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' An empty string here is a set value and is returned as is. Only a failed conversion,
        ''' such as one from DBNull, reaches the Catch below.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OriAccountCode() As String
            Get
                ' Only FundName, StockName and OriAccountCode wrap the read in Try. The other
                ' String getters let InvalidCastException pass unchanged.
                Try 
                    ' The Return sits inside Try so that the failed cast reaches the Catch.
                    ' Exceptions of other types, such as DeletedRowInaccessibleException, leave
                    ' the getter unwrapped.
                    Return CType(Me(Me.tableUTFEntryView.OriAccountCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' Every InvalidCastException from the read is rethrown as
                    ' StrongTypingException, with the original kept as InnerException. A handler
                    ' that catches InvalidCastException around the other properties will not catch
                    ' this one.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OriAccountCode' in table 'UTFEntryView' is DBNull.", e)
                End Try
            End Get
            Set
                ' The String setter passes the value straight to the cell. To store DBNull, write
                ' System.DBNull.Value through the row indexer with OriAccountCodeColumn.
                Me(Me.tableUTFEntryView.OriAccountCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' FundName and qFundCode are separate columns whose null reads raise different exception
        ''' types, so a caller handling both needs a Catch for each.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FundName() As String
            Get
                Try 
                    ' Same wrapping as OriAccountCode: a DBNull cell surfaces as
                    ' StrongTypingException.
                    Return CType(Me(Me.tableUTFEntryView.FundNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' StrongTypingException derives from DataException, so a Catch for
                    ' DataException around this read handles it along with other System.Data
                    ' errors.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FundName' in table 'UTFEntryView' is DBNull.", e)
                End Try
            End Get
            Set
                ' The setter is not wrapped like the getter, so conversion or constraint errors on
                ' write surface just as the DataRow indexer throws them.
                Me(Me.tableUTFEntryView.FundNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NetInvAmt() As Decimal
            Get
                ' Decimal like the other amounts, so a DBNull cell throws InvalidCastException
                ' rather than reading as zero.
                Return CType(Me(Me.tableUTFEntryView.NetInvAmtColumn),Decimal)
            End Get
            Set
                ' This setter itself does no rounding. A value such as 12.345D reaches the cell
                ' with its three decimal places.
                Me(Me.tableUTFEntryView.NetInvAmtColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Rows that share a SettleGroup value can be gathered with DataTable.Select on this
        ''' column. The property itself only reads and writes one cell.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettleGroup() As String
            Get
                Return CType(Me(Me.tableUTFEntryView.SettleGroupColumn),String)
            End Get
            Set
                Me(Me.tableUTFEntryView.SettleGroupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PRSContributeType() As Short
            Get
                ' Short holds -32768 to 32767. The VB conversion here throws OverflowException if
                ' the stored value is numeric but outside that range, and InvalidCastException on
                ' DBNull.
                Return CType(Me(Me.tableUTFEntryView.PRSContributeTypeColumn),Short)
            End Get
            Set
                ' The Short argument is boxed as Int16, and the row indexer converts it to the
                ' column's DataType on write.
                Me(Me.tableUTFEntryView.PRSContributeTypeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' StockName reads through a wrapped getter, so a DBNull cell raises StrongTypingException
        ''' rather than the InvalidCastException that qStockCode gives.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockName() As String
            Get
                Try 
                    ' Same wrapping as OriAccountCode and FundName.
                    Return CType(Me(Me.tableUTFEntryView.StockNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The message names both the column and the table, so this failure can be told
                    ' apart from the FundName and OriAccountCode ones.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockName' in table 'UTFEntryView' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing StockName does not update qStockCode.
                Me(Me.tableUTFEntryView.StockNameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Only DBNull counts as null here, so a cell holding an empty string makes this return
        ''' False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOriAccountCodeNull() As Boolean
            ' Tests the cell for DBNull using the row's default version. Calling it before reading
            ' OriAccountCode avoids the StrongTypingException. On a deleted row that has not been
            ' accepted, it throws like the getters do.
            Return Me.IsNull(Me.tableUTFEntryView.OriAccountCodeColumn)
        End Function
        
    End Class
    
End Class
End Namespace
