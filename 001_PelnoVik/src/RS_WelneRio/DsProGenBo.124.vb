Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace RS_WelneRio

    Partial Public Class DsProGenBo
        Inherits DataSet

        Partial Public Class v_LorvoVexPositionTrnRow
            Inherits DataRow

            ''' <summary>
            ''' Exposes each column of the v_LorvoVexPositionTrn table as a typed read-write
            ''' property on one DataRow, so callers work with Decimal, String, Short and Date values
            ''' instead of boxed objects. Every accessor indexes the row with a DataColumn taken
            ''' from the tablev_LorvoVexPositionTrn field, so that field must refer to the owning
            ''' table before any property is used, or the access throws NullReferenceException.
            ''' Getters convert the stored object with CType in one of two forms: a bare conversion,
            ''' or one wrapped in Try that turns InvalidCastException into StrongTypingException.
            ''' The properties share no state besides the row's own values and that table field, and
            ''' they need no particular call order.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Property TranBuyCapital() As Decimal
                Get
                    ' This getter has no DBNull guard, so an empty TranBuyCapital surfaces as a
                    ' bare InvalidCastException with no column name. The same holds for every
                    ' getter without a Try block, whether Decimal, String, Short or Date. A stored
                    ' value of another numeric type is converted rather than unboxed, so a Double
                    ' 12.5 reads back as 12.5D.
                    Return CType(Me(Me.tablev_LorvoVexPositionTrn.TranBuyCapitalColumn), Decimal)
                End Get
                Set(ByVal value As Decimal)
                    ' Assigning through the indexer raises the table's ColumnChanging and
                    ' ColumnChanged events and checks the value against the column's DataType.
                    ' Event handlers therefore run on each assignment, and type or constraint
                    ' errors are thrown from this setter. The same applies to every setter in this
                    ' row.
                    Me(Me.tablev_LorvoVexPositionTrn.TranBuyCapitalColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' AccCapital is read and written as text. The VB conversion also accepts a stored
            ''' Boolean, so a True in this column reads back as the string "True" and not as an
            ''' error.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Property AccCapital() As String
                Get
                    ' An empty AccCapital is not read as Nothing or an empty string, because
                    ' DBNull makes this cast throw InvalidCastException. A non-string stored value
                    ' is converted to text, so an Int32 5 reads as "5".
                    Return CType(Me(Me.tablev_LorvoVexPositionTrn.AccCapitalColumn), String)
                End Get
                Set(ByVal value As String)
                    ' If the row is between BeginEdit and EndEdit, this assignment fills the
                    ' Proposed version. Later reads through any getter here return that proposed
                    ' value until EndEdit keeps it or CancelEdit throws it away.
                    Me(Me.tablev_LorvoVexPositionTrn.AccCapitalColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' TranIncome is returned as Decimal. A stored Double keeps at most 15 significant
            ''' digits when converted, so a Double near 1234567.890123456789 reads back as
            ''' 1234567.89012346.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Property TranIncome() As Decimal
                Get
                    Return CType(Me(Me.tablev_LorvoVexPositionTrn.TranIncomeColumn), Decimal)
                End Get
                Set(ByVal value As Decimal)
                    ' On an attached row outside an edit, a changed value moves RowState from
                    ' Unchanged to Modified. GetChanges and a later adapter update rely on that
                    ' state to pick this row.
                    Me(Me.tablev_LorvoVexPositionTrn.TranIncomeColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' AccTI has no DBNull handling in its getter, so a caller that may meet an empty AccTI
            ''' should test the column with the row's IsNull method first, which returns a Boolean
            ''' instead of throwing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Property AccTI() As String
                Get
                    Return CType(Me(Me.tablev_LorvoVexPositionTrn.AccTIColumn), String)
                End Get
                Set(ByVal value As String)
                    ' This setter takes only a String, so DBNull cannot be passed through it.
                    ' Putting AccTI back to DBNull means assigning DBNull.Value through the row
                    ' indexer directly.
                    Me(Me.tablev_LorvoVexPositionTrn.AccTIColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' A stored Decimal is unboxed as it is, and its scale survives. For example, 10.500D
            ''' reads back as 10.500D and not as 10.5D, which shows up whenever the value is turned
            ''' into text.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Property TranGains() As Decimal
                Get
                    ' VB maps True to -1 when it converts to a number, so a stored Boolean True
                    ' reads here as -1D and False as 0D.
                    Return CType(Me(Me.tablev_LorvoVexPositionTrn.TranGainsColumn), Decimal)
                End Get
                Set(ByVal value As Decimal)
                    Me(Me.tablev_LorvoVexPositionTrn.TranGainsColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' A stored Date in AccGain is turned into text by VB's conversion, and the result
            ''' depends on the current culture. The same row can therefore read differently under
            ''' different regional settings.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Property AccGain() As String
                Get
                    Return CType(Me(Me.tablev_LorvoVexPositionTrn.AccGainColumn), String)
                End Get
                Set(ByVal value As String)
                    Me(Me.tablev_LorvoVexPositionTrn.AccGainColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' A stored Double that is too large for Decimal, such as 1E30, is above the Decimal
            ''' limit of about 7.9E28. The conversion then throws OverflowException, not
            ''' InvalidCastException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Property TranAmortAccre() As Decimal
                Get
                    Return CType(Me(Me.tablev_LorvoVexPositionTrn.TranAmortAccreColumn), Decimal)
                End Get
                Set(ByVal value As Decimal)
                    ' The setter applies no sign or range check of its own, so a negative
                    ' amortisation figure is stored unchanged. Any limit comes from the column
                    ' definition or the table's event handlers.
                    Me(Me.tablev_LorvoVexPositionTrn.TranAmortAccreColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' The row indexer reads the current version of the row. For a row that has been
            ''' deleted but not yet accepted, this getter and every other one in the row throws
            ''' DeletedRowInaccessibleException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Property AccAmortAccre() As String
                Get
                    Return CType(Me(Me.tablev_LorvoVexPositionTrn.AccAmortAccreColumn), String)
                End Get
                Set(ByVal value As String)
                    Me(Me.tablev_LorvoVexPositionTrn.AccAmortAccreColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' A stored String such as "12.5" is parsed into 12.5D. Text that is not a number, such
            ''' as "n/a", makes the conversion throw InvalidCastException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Property TranExpenses() As Decimal
                Get
                    Return CType(Me(Me.tablev_LorvoVexPositionTrn.TranExpensesColumn), Decimal)
                End Get
                Set(ByVal value As Decimal)
                    Me(Me.tablev_LorvoVexPositionTrn.TranExpensesColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' A row fresh from NewRow holds each column's DefaultValue, and that is DBNull unless
            ''' the table sets one. Reading AccExpenses before assigning it can therefore throw.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Property AccExpenses() As String
                Get
                    Return CType(Me(Me.tablev_LorvoVexPositionTrn.AccExpensesColumn), String)
                End Get
                Set(ByVal value As String)
                    Me(Me.tablev_LorvoVexPositionTrn.AccExpensesColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' Every Int64 fits within Decimal, so a stored Int64 such as 9223372036854775807
            ''' converts exactly, with no rounding.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Property TranFXGnL() As Decimal
                Get
                    Return CType(Me(Me.tablev_LorvoVexPositionTrn.TranFXGnLColumn), Decimal)
                End Get
                Set(ByVal value As Decimal)
                    Me(Me.tablev_LorvoVexPositionTrn.TranFXGnLColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' A stored Char reads back as a one-character String, because the VB conversion
            ''' handles Char directly.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Property AccFXGnL() As String
                Get
                    Return CType(Me(Me.tablev_LorvoVexPositionTrn.AccFXGnLColumn), String)
                End Get
                Set(ByVal value As String)
                    Me(Me.tablev_LorvoVexPositionTrn.AccFXGnLColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' Neither the getter nor the setter trims or changes case, so MarriedDeal reads back
            ''' with any leading or trailing spaces it was stored with.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Property MarriedDeal() As String
                Get
                    Return CType(Me(Me.tablev_LorvoVexPositionTrn.MarriedDealColumn), String)
                End Get
                Set(ByVal value As String)
                    Me(Me.tablev_LorvoVexPositionTrn.MarriedDealColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' A stored Single converts after rounding to about 7 significant digits, so 0.1F reads
            ''' back as 0.1D and not as the longer binary value of the Single.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Property BrokerageFee() As Decimal
                Get
                    Return CType(Me(Me.tablev_LorvoVexPositionTrn.BrokerageFeeColumn), Decimal)
                End Get
                Set(ByVal value As Decimal)
                    Me(Me.tablev_LorvoVexPositionTrn.BrokerageFeeColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' Decimal is a value type, so the getter returns a copy. Doing arithmetic on the
            ''' returned ClearingFee does not change the row until the result is assigned back
            ''' through the setter.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Property ClearingFee() As Decimal
                Get
                    Return CType(Me(Me.tablev_LorvoVexPositionTrn.ClearingFeeColumn), Decimal)
                End Get
                Set(ByVal value As Decimal)
                    Me(Me.tablev_LorvoVexPositionTrn.ClearingFeeColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' A StampDuty stored as Byte, Int16 or Int32 converts exactly, so an integer 5 reads
            ''' back as 5D.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Property StampDuty() As Decimal
                Get
                    Return CType(Me(Me.tablev_LorvoVexPositionTrn.StampDutyColumn), Decimal)
                End Get
                Set(ByVal value As Decimal)
                    Me(Me.tablev_LorvoVexPositionTrn.StampDutyColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' CustodianFeeCC and CustodianFeeFC are separate columns. Writing one leaves the other
            ''' as it was, so code that keeps the two amounts in step has to assign both.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Property CustodianFeeCC() As Decimal
                Get
                    Return CType(Me(Me.tablev_LorvoVexPositionTrn.CustodianFeeCCColumn), Decimal)
                End Get
                Set(ByVal value As Decimal)
                    Me(Me.tablev_LorvoVexPositionTrn.CustodianFeeCCColumn) = value
                End Set
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Property CustodianFeeFC() As Decimal
                Get
                    Return CType(Me(Me.tablev_LorvoVexPositionTrn.CustodianFeeFCColumn), Decimal)
                End Get
                Set(ByVal value As Decimal)
                    Me(Me.tablev_LorvoVexPositionTrn.CustodianFeeFCColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' The code is returned exactly as stored. No case folding is applied, so matching it
            ''' against other codes is up to the caller.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Property CustodianCode() As String
                Get
                    Return CType(Me(Me.tablev_LorvoVexPositionTrn.CustodianCodeColumn), String)
                End Get
                Set(ByVal value As String)
                    Me(Me.tablev_LorvoVexPositionTrn.CustodianCodeColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' CustDebitGL and CustCreditGL are independent columns with identical accessors.
            ''' Nothing here checks that they differ or that either is filled in.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Property CustDebitGL() As String
                Get
                    Return CType(Me(Me.tablev_LorvoVexPositionTrn.CustDebitGLColumn), String)
                End Get
                Set(ByVal value As String)
                    Me(Me.tablev_LorvoVexPositionTrn.CustDebitGLColumn) = value
                End Set
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Property CustCreditGL() As String
                Get
                    Return CType(Me(Me.tablev_LorvoVexPositionTrn.CustCreditGLColumn), String)
                End Get
                Set(ByVal value As String)
                    Me(Me.tablev_LorvoVexPositionTrn.CustCreditGLColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' VB's string conversion handles only IConvertible values and Char arrays, so a stored
            ''' Guid makes this getter throw InvalidCastException even though a value is present.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Property CustSettleID() As String
                Get
                    Return CType(Me(Me.tablev_LorvoVexPositionTrn.CustSettleIDColumn), String)
                End Get
                Set(ByVal value As String)
                    Me(Me.tablev_LorvoVexPositionTrn.CustSettleIDColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' Like the other bare String getters, CustCurrency passes a stored string through
            ''' unchanged, so any currency-code format rules have to be enforced by whoever writes
            ''' the column.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Property CustCurrency() As String
                Get
                    Return CType(Me(Me.tablev_LorvoVexPositionTrn.CustCurrencyColumn), String)
                End Get
                Set(ByVal value As String)
                    Me(Me.tablev_LorvoVexPositionTrn.CustCurrencyColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' A stored Boolean True converts to -1, not 1, because of VB's numeric value for True.
            ''' Code that tests SettFlag = 1 will not match a True stored in this column.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Property SettFlag() As Short
                Get
                    ' Conversion to Short is range checked. A wider stored number outside -32768
                    ' to 32767 throws OverflowException, and DBNull throws InvalidCastException,
                    ' and neither is wrapped here.
                    Return CType(Me(Me.tablev_LorvoVexPositionTrn.SettFlagColumn), Short)
                End Get
                Set(ByVal value As Short)
                    Me(Me.tablev_LorvoVexPositionTrn.SettFlagColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' Conversion to Short rounds a fractional stored number to the nearest even integer. A
            ''' Decimal 2.5 therefore reads as 2, and 3.5 reads as 4.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Property ReversalFlag() As Short
                Get
                    ' Same conversion rules as SettFlag: an out-of-range number gives
                    ' OverflowException, and DBNull gives an unwrapped InvalidCastException.
                    Return CType(Me(Me.tablev_LorvoVexPositionTrn.ReversalFlagColumn), Short)
                End Get
                Set(ByVal value As Short)
                    ' The assigned Short is boxed as Int16. If the column holds a wider integer
                    ' type, the row converts it when storing, so reading it back goes through the
                    ' range-checked path in the getter.
                    Me(Me.tablev_LorvoVexPositionTrn.ReversalFlagColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' TrialBalanceRef has no DBNull handling, so the row's IsNull method is the way to
            ''' detect an empty reference without an exception.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Property TrialBalanceRef() As String
                Get
                    Return CType(Me(Me.tablev_LorvoVexPositionTrn.TrialBalanceRefColumn), String)
                End Get
                Set(ByVal value As String)
                    Me(Me.tablev_LorvoVexPositionTrn.TrialBalanceRefColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' VB does not convert numbers to Date, so a stored Double or Int32 here throws
            ''' InvalidCastException in the same way a DBNull does.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Property CapProcDate() As Date
                Get
                    ' CapProcDate has no Try block, so an empty date throws InvalidCastException
                    ' instead of yielding a default date. ProcessDate, DealerKeyInDate and
                    ' KeyInDate behave the same way.
                    Return CType(Me(Me.tablev_LorvoVexPositionTrn.CapProcDateColumn), Date)
                End Get
                Set(ByVal value As Date)
                    Me(Me.tablev_LorvoVexPositionTrn.CapProcDateColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' A stored String is parsed as a date. Text that does not parse throws
            ''' InvalidCastException, and how text parses can depend on the current culture.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Property ProcessDate() As Date
                Get
                    Return CType(Me(Me.tablev_LorvoVexPositionTrn.ProcessDateColumn), Date)
                End Get
                Set(ByVal value As Date)
                    Me(Me.tablev_LorvoVexPositionTrn.ProcessDateColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' The returned Date includes the time of day. Comparing two of these values for the
            ''' same calendar day needs their Date parts, not the full values.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Property DealerKeyInDate() As Date
                Get
                    Return CType(Me(Me.tablev_LorvoVexPositionTrn.DealerKeyInDateColumn), Date)
                End Get
                Set(ByVal value As Date)
                    Me(Me.tablev_LorvoVexPositionTrn.DealerKeyInDateColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' DealerKeyInBy is a plain text column. The setter stores whatever it is given, with
            ''' no link to DealerKeyInDate, so the two are updated separately.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Property DealerKeyInBy() As String
                Get
                    Return CType(Me(Me.tablev_LorvoVexPositionTrn.DealerKeyInByColumn), String)
                End Get
                Set(ByVal value As String)
                    Me(Me.tablev_LorvoVexPositionTrn.DealerKeyInByColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' The returned Date is a copy, so calling AddDays or similar on it builds a new value
            ''' and leaves KeyInDate in the row as it was.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Property KeyInDate() As Date
                Get
                    Return CType(Me(Me.tablev_LorvoVexPositionTrn.KeyInDateColumn), Date)
                End Get
                Set(ByVal value As Date)
                    Me(Me.tablev_LorvoVexPositionTrn.KeyInDateColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' KeyInBy is set independently of KeyInDate. Assigning one does not stamp or clear the
            ''' other.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Property KeyInBy() As String
                Get
                    Return CType(Me(Me.tablev_LorvoVexPositionTrn.KeyInByColumn), String)
                End Get
                Set(ByVal value As String)
                    Me(Me.tablev_LorvoVexPositionTrn.KeyInByColumn) = value
                End Set
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Property FundName() As String
                Get
                    ' A DBNull in this column makes the VB conversion throw InvalidCastException.
                    ' It is caught and rethrown as StrongTypingException naming the column and
                    ' table, with the first exception kept as InnerException.
                    ' StrongTypingException derives from DataException, so a caller that catches
                    ' InvalidCastException will not catch this one. It will still catch the
                    ' properties that lack this Try block.
                    Try
                        Return CType(Me(Me.tablev_LorvoVexPositionTrn.FundNameColumn), String)
                    Catch e As InvalidCastException
                        ' Every InvalidCastException from the conversion gets this message. That
                        ' includes a value that is present but cannot become a String, so
                        ' InnerException holds the actual conversion error.
                        Throw New StrongTypingException("The value for column 'FundName' in table 'v_LorvoVexPositionTrn' is DBNull.", e)
                    End Try
                End Get
                Set(ByVal value As String)
                    ' The setter has no Try block, so a failure while storing FundName reaches the
                    ' caller as the row's own exception, without the StrongTypingException
                    ' wrapping that the getter applies.
                    Me(Me.tablev_LorvoVexPositionTrn.FundNameColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' Each DBNull read here creates two exceptions, the InvalidCastException and its
            ''' wrapper. Testing IsNull first avoids that cost when empty StockCurrency values are
            ''' common.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Property StockCurrency() As String
                Get
                    Try
                        Return CType(Me(Me.tablev_LorvoVexPositionTrn.StockCurrencyColumn), String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'StockCurrency' in table 'v_LorvoVexPositionTrn' is DBNull.", e)
                    End Try
                End Get
                Set(ByVal value As String)
                    Me(Me.tablev_LorvoVexPositionTrn.StockCurrencyColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' The column and table names in the exception message are fixed literals, not read
            ''' from the column object. Renaming the column leaves the message naming the old column
            ''' unless the literal is edited too.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Property StockName() As String
                Get
                    Try
                        Return CType(Me(Me.tablev_LorvoVexPositionTrn.StockNameColumn), String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'StockName' in table 'v_LorvoVexPositionTrn' is DBNull.", e)
                    End Try
                End Get
                Set(ByVal value As String)
                    Me(Me.tablev_LorvoVexPositionTrn.StockNameColumn) = value
                End Set
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Property PlaceFlag() As Short
                Get
                    Try
                        ' Only InvalidCastException is wrapped. A stored number outside the Short
                        ' range, such as an Int32 of 40000, makes the conversion throw
                        ' OverflowException. That exception passes through unchanged and without
                        ' the column name.
                        Return CType(Me(Me.tablev_LorvoVexPositionTrn.PlaceFlagColumn), Short)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'PlaceFlag' in table 'v_LorvoVexPositionTrn' is DBNull.", e)
                    End Try
                End Get
                Set(ByVal value As Short)
                    Me(Me.tablev_LorvoVexPositionTrn.PlaceFlagColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' A stored String "1" parses to 1. A stored "x" throws InvalidCastException, which
            ''' becomes a StrongTypingException saying the value is DBNull even though text is
            ''' present.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Property UTFlag() As Short
                Get
                    Try
                        Return CType(Me(Me.tablev_LorvoVexPositionTrn.UTFlagColumn), Short)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'UTFlag' in table 'v_LorvoVexPositionTrn' is DBNull.", e)
                    End Try
                End Get
                Set(ByVal value As Short)
                    Me(Me.tablev_LorvoVexPositionTrn.UTFlagColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' FundCurrency and StockCurrency are separate columns with the same wrapped getter.
            ''' Nothing here compares them or derives one from the other.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Property FundCurrency() As String
                Get
                    Try
                        Return CType(Me(Me.tablev_LorvoVexPositionTrn.FundCurrencyColumn), String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'FundCurrency' in table 'v_LorvoVexPositionTrn' is DBNull.", e)
                    End Try
                End Get
                Set(ByVal value As String)
                    Me(Me.tablev_LorvoVexPositionTrn.FundCurrencyColumn) = value
                End Set
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Property SettleTrnAccDt() As Date
                Get
                    Try
                        ' A DBNull settlement date is reported as StrongTypingException, and no
                        ' default date is substituted. Callers must check the column before
                        ' reading it.
                        Return CType(Me(Me.tablev_LorvoVexPositionTrn.SettleTrnAccDtColumn), Date)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'SettleTrnAccDt' in table 'v_LorvoVexPositionTrn' is DBNull.", e)
                    End Try
                End Get
                Set(ByVal value As Date)
                    Me(Me.tablev_LorvoVexPositionTrn.SettleTrnAccDtColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' Only InvalidCastException is caught. Reading a deleted row throws
            ''' DeletedRowInaccessibleException, which passes straight through this Try block
            ''' unwrapped.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Property Description() As String
                Get
                    Try
                        Return CType(Me(Me.tablev_LorvoVexPositionTrn.DescriptionColumn), String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'Description' in table 'v_LorvoVexPositionTrn' is DBNull.", e)
                    End Try
                End Get
                Set(ByVal value As String)
                    Me(Me.tablev_LorvoVexPositionTrn.DescriptionColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' CPName follows the wrapped pattern, so a caller reading many rows should catch
            ''' StrongTypingException or test IsNull, not InvalidCastException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Property CPName() As String
                Get
                    Try
                        Return CType(Me(Me.tablev_LorvoVexPositionTrn.CPNameColumn), String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'CPName' in table 'v_LorvoVexPositionTrn' is DBNull.", e)
                    End Try
                End Get
                Set(ByVal value As String)
                    Me(Me.tablev_LorvoVexPositionTrn.CPNameColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' qCountry, qAssetClass, qManagerCode and qIssuerCode share one getter pattern, so the
            ''' same exception handling in calling code covers all four.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Property qCountry() As String
                Get
                    Try
                        Return CType(Me(Me.tablev_LorvoVexPositionTrn.qCountryColumn), String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'qCountry' in table 'v_LorvoVexPositionTrn' is DBNull.", e)
                    End Try
                End Get
                Set(ByVal value As String)
                    Me(Me.tablev_LorvoVexPositionTrn.qCountryColumn) = value
                End Set
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Property qAssetClass() As String
                Get
                    Try
                        Return CType(Me(Me.tablev_LorvoVexPositionTrn.qAssetClassColumn), String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'qAssetClass' in table 'v_LorvoVexPositionTrn' is DBNull.", e)
                    End Try
                End Get
                Set(ByVal value As String)
                    Me(Me.tablev_LorvoVexPositionTrn.qAssetClassColumn) = value
                End Set
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Property qManagerCode() As String
                Get
                    Try
                        Return CType(Me(Me.tablev_LorvoVexPositionTrn.qManagerCodeColumn), String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'qManagerCode' in table 'v_LorvoVexPositionTrn' is DBNull.", e)
                    End Try
                End Get
                Set(ByVal value As String)
                    Me(Me.tablev_LorvoVexPositionTrn.qManagerCodeColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' The returned Date is whatever the column holds, including its time part. No
            ''' conversion to a calendar day is applied.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Property PurchaseDate() As Date
                Get
                    ' PurchaseDate sits among properties that wrap DBNull in
                    ' StrongTypingException, but it has no Try block itself. An empty value here
                    ' throws a plain InvalidCastException, so code that catches
                    ' StrongTypingException for the neighbouring columns will miss this one.
                    Return CType(Me(Me.tablev_LorvoVexPositionTrn.PurchaseDateColumn), Date)
                End Get
                Set(ByVal value As Date)
                    Me(Me.tablev_LorvoVexPositionTrn.PurchaseDateColumn) = value
                End Set
            End Property

            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Property qKLSESector() As Short
                Get
                    Try
                        ' Same rule as PlaceFlag: DBNull is wrapped in StrongTypingException, but
                        ' a stored number outside the Short range throws an unwrapped
                        ' OverflowException.
                        Return CType(Me(Me.tablev_LorvoVexPositionTrn.qKLSESectorColumn), Short)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'qKLSESector' in table 'v_LorvoVexPositionTrn' is DBNull.", e)
                    End Try
                End Get
                Set(ByVal value As Short)
                    Me(Me.tablev_LorvoVexPositionTrn.qKLSESectorColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' A stored value that is present but not IConvertible, such as a Guid, also lands in
            ''' this catch and gets the DBNull message.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Property CshTypeDesc() As String
                Get
                    Try
                        Return CType(Me(Me.tablev_LorvoVexPositionTrn.CshTypeDescColumn), String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'CshTypeDesc' in table 'v_LorvoVexPositionTrn' is DBNull.", e)
                    End Try
                End Get
                Set(ByVal value As String)
                    Me(Me.tablev_LorvoVexPositionTrn.CshTypeDescColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' RevDate shares the rules of the other bare Date getters: a stored number throws
            ''' InvalidCastException, and a stored String is parsed as a date.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Property RevDate() As Date
                Get
                    ' RevDate has no Try block either: a DBNull here surfaces as
                    ' InvalidCastException, not StrongTypingException.
                    Return CType(Me(Me.tablev_LorvoVexPositionTrn.RevDateColumn), Date)
                End Get
                Set(ByVal value As Date)
                    Me(Me.tablev_LorvoVexPositionTrn.RevDateColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' The getter's Try covers only the conversion. Errors from the row indexer itself,
            ''' such as reading a deleted row, come through with their own exception type.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Property qIssuerCode() As String
                Get
                    Try
                        Return CType(Me(Me.tablev_LorvoVexPositionTrn.qIssuerCodeColumn), String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'qIssuerCode' in table 'v_LorvoVexPositionTrn' is DBNull.", e)
                    End Try
                End Get
                Set(ByVal value As String)
                    Me(Me.tablev_LorvoVexPositionTrn.qIssuerCodeColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' A stored Boolean True reads here as -1 and False as 0, so code that treats
            ''' CrossTrade as a flag should test for nonzero, not for 1.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Property CrossTrade() As Short
                Get
                    ' CrossTrade has no Try block. DBNull throws InvalidCastException, and a
                    ' stored number outside -32768 to 32767 throws OverflowException.
                    Return CType(Me(Me.tablev_LorvoVexPositionTrn.CrossTradeColumn), Short)
                End Get
                Set(ByVal value As Short)
                    Me(Me.tablev_LorvoVexPositionTrn.CrossTradeColumn) = value
                End Set
            End Property

        End Class

    End Class

End Namespace
