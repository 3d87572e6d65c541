Option Strict Off
Option Explicit On

Imports System
Imports System.Xml.Serialization

Namespace RS_MelbeVel
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class v_LorvoVexPositionTrnRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' With Just My Code enabled, the debugger steps over accessors marked this way. An
        ''' exception thrown inside one is reported at the calling line.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TranBuyCapital() As Decimal
            Get
                ' This getter has no Try block. If the cell holds DBNull, CType raises a plain
                ' InvalidCastException rather than StrongTypingException. Code that catches
                ' StrongTypingException for the wrapped columns will not catch this one. The same
                ' holds for every getter from TranBuyCapital to KeyInBy, and for PurchaseDate,
                ' RevDate and CrossTrade.
                Return CType(Me(Me.tablev_LorvoVexPositionTrn.TranBuyCapitalColumn),Decimal)
            End Get
            Set
                ' The assignment goes through the DataRow indexer, which converts the value to the
                ' column's DataType. It throws ArgumentException when that conversion fails. It
                ' raises ColumnChanging and ColumnChanged, and it moves an Unchanged row to
                ' Modified. No check happens here, so assigning DBNull succeeds only if the column
                ' allows nulls.
                Me(Me.tablev_LorvoVexPositionTrn.TranBuyCapitalColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' AccCapital, like every accessor in this class, reaches its cell through a column object
        ''' held by the owning table rather than by column name, so no name lookup runs on each
        ''' call. Reads use the row's Default version, so after BeginEdit a read returns the pending
        ''' value instead of the committed one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccCapital() As String
            Get
                ' A DBNull cell cannot be cast to String, so this getter throws
                ' InvalidCastException instead of returning Nothing or an empty string.
                Return CType(Me(Me.tablev_LorvoVexPositionTrn.AccCapitalColumn),String)
            End Get
            Set
                ' If the column has a MaxLength, a longer String makes this assignment throw
                ' ArgumentException and the cell keeps its old text. A ColumnChanging handler may
                ' replace the proposed value, so the stored text can differ from the one passed in
                ' here.
                Me(Me.tablev_LorvoVexPositionTrn.AccCapitalColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' TranIncome has the same unwrapped Decimal read as TranBuyCapital. Under Option Strict
        ''' Off a Boolean cell reads as -1 for True and 0 for False, following Visual Basic
        ''' conversion rules, instead of failing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TranIncome() As Decimal
            Get
                ' On a row whose RowState is Deleted, the indexer throws
                ' DeletedRowInaccessibleException before CType runs. This holds for every property
                ' in the class, and no getter here catches it, wrapped or not.
                Return CType(Me(Me.tablev_LorvoVexPositionTrn.TranIncomeColumn),Decimal)
            End Get
            Set
                ' Inside BeginEdit this assignment only stores a proposed value, and constraint
                ' checks wait until EndEdit. Outside an edit, with EnforceConstraints on, a value
                ' that breaks a unique constraint raises ConstraintException right at this
                ' assignment.
                Me(Me.tablev_LorvoVexPositionTrn.TranIncomeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' AccTI is one of the plain String accessors. A cell holding a number, such as 42, is
        ''' turned into the text "42" by the runtime conversion, so a successful read does not show
        ''' that the column actually stores text.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccTI() As String
            Get
                ' An empty string in the cell is an ordinary value, not DBNull, so it comes back
                ' as "" with no exception. Only a DBNull cell makes this read fail.
                Return CType(Me(Me.tablev_LorvoVexPositionTrn.AccTIColumn),String)
            End Get
            Set
                ' An Added row stays Added after this assignment, and a Detached row stays
                ' Detached, so only rows already accepted into the table change state here.
                Me(Me.tablev_LorvoVexPositionTrn.AccTIColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' TranGains reads through the Decimal conversion. A text cell such as "12.50" is parsed
        ''' under the current culture, so the same text can read differently or fail where the
        ''' decimal separator is a comma, and text that does not parse raises InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TranGains() As Decimal
            Get
                ' A Decimal cell keeps its scale through this read, so a stored 12.50 comes back
                ' as 12.50 rather than 12.5. The two compare as equal, but their string forms
                ' differ.
                Return CType(Me(Me.tablev_LorvoVexPositionTrn.TranGainsColumn),Decimal)
            End Get
            Set
                ' If the column's DataType is not Decimal, the indexer converts the value on the
                ' way in. A Double column, for instance, keeps only the nearest Double, so not
                ' every Decimal digit survives a round trip.
                Me(Me.tablev_LorvoVexPositionTrn.TranGainsColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' AccGain uses the same unwrapped String conversion, so a Boolean cell reads as the text
        ''' "True" or "False" rather than raising an error.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccGain() As String
            Get
                Return CType(Me(Me.tablev_LorvoVexPositionTrn.AccGainColumn),String)
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionTrn.AccGainColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' TranAmortAccre accepts negative amounts and any magnitude the column holds. Neither
        ''' accessor checks sign or range, so the only limits are those of the column and the
        ''' Decimal type.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TranAmortAccre() As Decimal
            Get
                ' A Double cell is converted to Decimal when it is read. A Double outside the
                ' Decimal range, such as 1E+30, raises OverflowException, which reaches the caller
                ' unchanged.
                Return CType(Me(Me.tablev_LorvoVexPositionTrn.TranAmortAccreColumn),Decimal)
            End Get
            Set
                ' ColumnChanging fires before the value is stored. A handler that throws stops the
                ' assignment, and the row keeps its previous value.
                Me(Me.tablev_LorvoVexPositionTrn.TranAmortAccreColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The Acc-prefixed accessors (AccCapital, AccTI, AccGain, AccAmortAccre, AccExpenses,
        ''' AccFXGnL) are all String properties, each placed after a Decimal Tran-prefixed one. No
        ''' code here links a pair, and each setter touches only its own cell.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccAmortAccre() As String
            Get
                Return CType(Me(Me.tablev_LorvoVexPositionTrn.AccAmortAccreColumn),String)
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionTrn.AccAmortAccreColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' TranExpenses is an unwrapped Decimal like the other Tran-prefixed accessors. A Short or
        ''' Integer cell widens to Decimal with no rounding, so 150 reads as exactly 150.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TranExpenses() As Decimal
            Get
                Return CType(Me(Me.tablev_LorvoVexPositionTrn.TranExpensesColumn),Decimal)
            End Get
            Set
                ' Assigning the value the cell already holds still goes through the indexer and
                ' still raises the column change events, so handlers cannot assume the value
                ' differs from the old one.
                Me(Me.tablev_LorvoVexPositionTrn.TranExpensesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccExpenses() As String
            Get
                Return CType(Me(Me.tablev_LorvoVexPositionTrn.AccExpensesColumn),String)
            End Get
            Set
                ' Setters here do not trim or normalise text. Leading or trailing spaces are
                ' stored as given, and later reads return them unchanged.
                Me(Me.tablev_LorvoVexPositionTrn.AccExpensesColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' TranFXGnL follows the same unwrapped Decimal pattern, so an empty cell and a text cell
        ''' that cannot be parsed both surface as InvalidCastException, with no way to tell them
        ''' apart except by the message.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TranFXGnL() As Decimal
            Get
                Return CType(Me(Me.tablev_LorvoVexPositionTrn.TranFXGnLColumn),Decimal)
            End Get
            Set
                ' Each setter is independent of the others. Setting TranFXGnL never updates
                ' AccFXGnL or any other column, so a caller that needs them consistent must set
                ' each one.
                Me(Me.tablev_LorvoVexPositionTrn.TranFXGnLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccFXGnL() As String
            Get
                Return CType(Me(Me.tablev_LorvoVexPositionTrn.AccFXGnLColumn),String)
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionTrn.AccFXGnLColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' MarriedDeal is a plain String accessor with no wrapper. A numeric cell is returned in
        ''' its text form, and an empty cell throws InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MarriedDeal() As String
            Get
                Return CType(Me(Me.tablev_LorvoVexPositionTrn.MarriedDealColumn),String)
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionTrn.MarriedDealColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The five fee accessors from BrokerageFee to CustodianFeeFC are all unwrapped Decimal
        ''' properties with identical read and write paths, so they convert and fail in the same
        ''' way.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BrokerageFee() As Decimal
            Get
                ' The fee amounts are read as Decimal through the Visual Basic runtime conversion.
                ' A cell stored as Double or as a numeric string is converted, not rejected. A
                ' DBNull cell still throws InvalidCastException.
                Return CType(Me(Me.tablev_LorvoVexPositionTrn.BrokerageFeeColumn),Decimal)
            End Get
            Set
                ' ColumnChanged runs after the fee is stored and sees the new value in the row.
                ' ColumnChanging runs first and sees it only as the proposed value.
                Me(Me.tablev_LorvoVexPositionTrn.BrokerageFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ClearingFee() As Decimal
            Get
                Return CType(Me(Me.tablev_LorvoVexPositionTrn.ClearingFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionTrn.ClearingFeeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' StampDuty reads like the other fees. A cell holding 0 returns 0D, and that is the only
        ''' way this getter reports no duty, since an empty cell throws instead.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StampDuty() As Decimal
            Get
                Return CType(Me(Me.tablev_LorvoVexPositionTrn.StampDutyColumn),Decimal)
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionTrn.StampDutyColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CustodianFeeCC and CustodianFeeFC are two separate Decimal columns. No conversion
        ''' between them happens here, so each has to be set on its own.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CustodianFeeCC() As Decimal
            Get
                Return CType(Me(Me.tablev_LorvoVexPositionTrn.CustodianFeeCCColumn),Decimal)
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionTrn.CustodianFeeCCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CustodianFeeFC() As Decimal
            Get
                Return CType(Me(Me.tablev_LorvoVexPositionTrn.CustodianFeeFCColumn),Decimal)
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionTrn.CustodianFeeFCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CustodianCode and the String accessors after it up to CustCurrency share one pattern. A
        ''' read converts the cell to text, and a write goes straight to the indexer with no length
        ''' or format check beyond the column's own.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CustodianCode() As String
            Get
                Return CType(Me(Me.tablev_LorvoVexPositionTrn.CustodianCodeColumn),String)
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionTrn.CustodianCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CustDebitGL and CustCreditGL are separate cells. Nothing here stops both from holding
        ''' the same text.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CustDebitGL() As String
            Get
                Return CType(Me(Me.tablev_LorvoVexPositionTrn.CustDebitGLColumn),String)
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionTrn.CustDebitGLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CustCreditGL() As String
            Get
                Return CType(Me(Me.tablev_LorvoVexPositionTrn.CustCreditGLColumn),String)
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionTrn.CustCreditGLColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CustSettleID is read as String even if the column stores a number. A numeric identifier
        ''' comes back as its text form, for example 1001 as "1001".
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CustSettleID() As String
            Get
                Return CType(Me(Me.tablev_LorvoVexPositionTrn.CustSettleIDColumn),String)
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionTrn.CustSettleIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CustCurrency keeps whatever text is assigned. Case and length are not checked, so "usd"
        ''' and "USD" are stored as two different values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CustCurrency() As String
            Get
                Return CType(Me(Me.tablev_LorvoVexPositionTrn.CustCurrencyColumn),String)
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionTrn.CustCurrencyColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' SettFlag is the first of the Short properties. Under Option Strict Off a Decimal cell is
        ''' rounded to the nearest even integer while it is narrowed, so 2.5 reads as 2 and 3.5
        ''' reads as 4.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettFlag() As Short
            Get
                ' SettFlag has no Try block. A DBNull cell gives InvalidCastException, and an
                ' out-of-range number gives OverflowException. Both reach the caller as they are.
                Return CType(Me(Me.tablev_LorvoVexPositionTrn.SettFlagColumn),Short)
            End Get
            Set
                ' The Short value is stored through the indexer and converted to the column's
                ' DataType there. A type the column cannot hold raises ArgumentException at this
                ' point, not on a later read.
                Me(Me.tablev_LorvoVexPositionTrn.SettFlagColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ReversalFlag narrows exactly like SettFlag. A Double cell of 32767.6 rounds to 32768,
        ''' which is outside the Short range and raises OverflowException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ReversalFlag() As Short
            Get
                Return CType(Me(Me.tablev_LorvoVexPositionTrn.ReversalFlagColumn),Short)
            End Get
            Set
                ' A Boolean True assigned through a Short property would arrive here as -1 under
                ' Visual Basic rules, because a conversion to Short happens before this setter is
                ' called.
                Me(Me.tablev_LorvoVexPositionTrn.ReversalFlagColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' TrialBalanceRef is an unwrapped String accessor, so an empty reference cell throws
        ''' rather than returning "".
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TrialBalanceRef() As String
            Get
                Return CType(Me(Me.tablev_LorvoVexPositionTrn.TrialBalanceRefColumn),String)
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionTrn.TrialBalanceRefColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CapProcDate() As Date
            Get
                ' Date is System.DateTime, a value type, so an empty cell cannot be returned as
                ' Nothing or as DateTime.MinValue. A DBNull cell raises InvalidCastException here
                ' without the StrongTypingException wrapper.
                Return CType(Me(Me.tablev_LorvoVexPositionTrn.CapProcDateColumn),Date)
            End Get
            Set
                ' Date cannot be Nothing, so assigning Nothing to this property stores
                ' DateTime.MinValue, the default Date, rather than DBNull. Clearing the cell
                ' requires assigning DBNull.Value through the row indexer.
                Me(Me.tablev_LorvoVexPositionTrn.CapProcDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ProcessDate converts a text cell by parsing it under the current culture. The same text
        ''' can therefore yield different dates, or fail, when the thread culture changes.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ProcessDate() As Date
            Get
                Return CType(Me(Me.tablev_LorvoVexPositionTrn.ProcessDateColumn),Date)
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionTrn.ProcessDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DealerKeyInDate() As Date
            Get
                ' A Date cell is returned with its time part intact. Nothing here strips the time,
                ' so comparisons on the date alone must drop it first.
                Return CType(Me(Me.tablev_LorvoVexPositionTrn.DealerKeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionTrn.DealerKeyInDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DealerKeyInBy is an unwrapped String. It pairs by name with DealerKeyInDate, but the two
        ''' are set and read independently.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DealerKeyInBy() As String
            Get
                Return CType(Me(Me.tablev_LorvoVexPositionTrn.DealerKeyInByColumn),String)
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionTrn.DealerKeyInByColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' KeyInDate reads and writes like the other unwrapped Date properties, so the failure on
        ''' an empty cell is InvalidCastException, not StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tablev_LorvoVexPositionTrn.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionTrn.KeyInDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' KeyInBy is the last accessor in the unwrapped run that starts at TranBuyCapital. The
        ''' properties after it mostly use the wrapped form.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tablev_LorvoVexPositionTrn.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionTrn.KeyInByColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' FundName starts the wrapped group. Fifteen getters catch InvalidCastException and
        ''' rethrow it: FundName, StockCurrency, StockName, PlaceFlag, UTFlag, FundCurrency,
        ''' SettleTrnAccDt, Description, CPName, qCountry, qAssetClass, qManagerCode, qKLSESector,
        ''' CshTypeDesc and qIssuerCode.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FundName() As String
            Get
                ' Only InvalidCastException is caught here. It is rethrown as
                ' StrongTypingException with the original kept as the inner exception, so a caller
                ' can catch StrongTypingException to detect an empty FundName cell. Any other
                ' exception raised by the read passes through unchanged.
                Try 
                    ' StrongTypingException derives from DataException. A caller catching
                    ' DataException therefore sees these wrapped failures, but not the raw
                    ' InvalidCastException from the unwrapped getters.
                    Return CType(Me(Me.tablev_LorvoVexPositionTrn.FundNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The column and table names in this message are literal text. Renaming the
                    ' column in the table does not update them.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FundName' in table 'v_LorvoVexPositionTrn' is DBNull.", e)
                End Try
            End Get
            Set
                ' The setter is not wrapped, so a failed conversion on write raises the indexer's
                ' own exception. The Try in the getter covers reads only.
                Me(Me.tablev_LorvoVexPositionTrn.FundNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockCurrency() As String
            Get
                ' The Try covers only the read and the cast. DeletedRowInaccessibleException from
                ' the indexer is not an InvalidCastException, so it passes through unwrapped.
                Try 
                    Return CType(Me(Me.tablev_LorvoVexPositionTrn.StockCurrencyColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The two literals join into one message ending in "is DBNull.", since "DBN" &
                    ' "ull." gives "DBNull.". The split is only line wrapping and does not change
                    ' the text.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockCurrency' in table 'v_LorvoVexPositionTrn' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionTrn.StockCurrencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockName() As String
            Get
                Try 
                    Return CType(Me(Me.tablev_LorvoVexPositionTrn.StockNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' A new exception is raised rather than the original rethrown, so the stack
                    ' trace starts here. The cast site remains visible through the inner
                    ' exception.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockName' in table 'v_LorvoVexPositionTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionTrn.StockNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PlaceFlag() As Short
            Get
                ' PlaceFlag, like the other Short getters, also accepts a text cell. "7" reads as
                ' 7, and "7.5" is rounded to 8.
                Try 
                    ' Under Option Strict Off, CType from Object to Short uses the Visual Basic
                    ' runtime conversion, so a wider numeric cell value is narrowed. A value
                    ' outside -32768 to 32767, such as 40000, raises OverflowException. The Catch
                    ' below does not handle that, so it reaches the caller unwrapped.
                    Return CType(Me(Me.tablev_LorvoVexPositionTrn.PlaceFlagColumn),Short)
                Catch e As Global.System.InvalidCastException
                    ' Catching StrongTypingException around a PlaceFlag read does not cover every
                    ' failure, because an overflow while narrowing still arrives as
                    ' OverflowException.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PlaceFlag' in table 'v_LorvoVexPositionTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionTrn.PlaceFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UTFlag() As Short
            Get
                Try 
                    ' UTFlag follows the same rule as PlaceFlag. DBNull becomes
                    ' StrongTypingException, while overflow while narrowing to Short passes
                    ' through as OverflowException.
                    Return CType(Me(Me.tablev_LorvoVexPositionTrn.UTFlagColumn),Short)
                Catch e As Global.System.InvalidCastException
                    ' The InvalidCastException is passed as the inner exception, so its own
                    ' message, which names the source type, is kept for diagnosis.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UTFlag' in table 'v_LorvoVexPositionTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionTrn.UTFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FundCurrency() As String
            Get
                Try 
                    ' The message names FundCurrency, but the Catch handles every
                    ' InvalidCastException from this read, not only the empty case.
                    Return CType(Me(Me.tablev_LorvoVexPositionTrn.FundCurrencyColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The catch is local to this getter. Reading FundCurrency and then another
                    ' column in one expression can still throw an unwrapped exception from the
                    ' second read.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FundCurrency' in table 'v_LorvoVexPositionTrn' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionTrn.FundCurrencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettleTrnAccDt() As Date
            Get
                ' A text cell that does not parse as a date also raises InvalidCastException, so
                ' it lands in this Catch and is reported with the same "is DBNull" text as an
                ' empty cell.
                Try 
                    ' SettleTrnAccDt is the only Date property with the StrongTypingException
                    ' wrapper. The other Date getters raise InvalidCastException on an empty cell.
                    Return CType(Me(Me.tablev_LorvoVexPositionTrn.SettleTrnAccDtColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SettleTrnAccDt' in table 'v_LorvoVexPositionTrn' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                ' The setter takes a Date value and stores it through the indexer. The wrapper in
                ' the getter has no counterpart here.
                Me(Me.tablev_LorvoVexPositionTrn.SettleTrnAccDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Description() As String
            Get
                Try 
                    ' Description is wrapped, so a caller can test for StrongTypingException to
                    ' detect an empty cell. A numeric or Boolean cell still reads as its text
                    ' form.
                    Return CType(Me(Me.tablev_LorvoVexPositionTrn.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'v_LorvoVexPositionTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionTrn.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CPName() As String
            Get
                Try 
                    ' CPName follows the wrapped String pattern. An empty string and an empty cell
                    ' differ here: the first returns "", the second throws StrongTypingException.
                    Return CType(Me(Me.tablev_LorvoVexPositionTrn.CPNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CPName' in table 'v_LorvoVexPositionTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionTrn.CPNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCountry() As String
            Get
                Try 
                    ' A DBNull cell here becomes StrongTypingException, and the original
                    ' InvalidCastException is kept as the inner exception.
                    Return CType(Me(Me.tablev_LorvoVexPositionTrn.qCountryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qCountry' in table 'v_LorvoVexPositionTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionTrn.qCountryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qAssetClass() As String
            Get
                Try 
                    ' qAssetClass is read like qCountry. Only the cast is guarded, and the setter
                    ' writes through the indexer unchecked.
                    Return CType(Me(Me.tablev_LorvoVexPositionTrn.qAssetClassColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qAssetClass' in table 'v_LorvoVexPositionTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionTrn.qAssetClassColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qManagerCode() As String
            Get
                Try 
                    ' qManagerCode's message is split across two literals that join to end in "is
                    ' DBNull.", matching the other wrapped messages.
                    Return CType(Me(Me.tablev_LorvoVexPositionTrn.qManagerCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qManagerCode' in table 'v_LorvoVexPositionTrn' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionTrn.qManagerCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' PurchaseDate breaks the wrapped run between qManagerCode and qKLSESector. Code that
        ''' loops over these properties expecting StrongTypingException will get
        ''' InvalidCastException here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PurchaseDate() As Date
            Get
                ' Unlike most of the getters around it, PurchaseDate is not wrapped. A DBNull cell
                ' raises InvalidCastException directly.
                Return CType(Me(Me.tablev_LorvoVexPositionTrn.PurchaseDateColumn),Date)
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionTrn.PurchaseDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qKLSESector() As Short
            Get
                ' qKLSESector accepts a Boolean cell too. True reads as -1 and False as 0 under
                ' Visual Basic narrowing.
                Try 
                    ' The value is narrowed to Short like the flag columns. Only an empty cell is
                    ' reported as StrongTypingException.
                    Return CType(Me(Me.tablev_LorvoVexPositionTrn.qKLSESectorColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qKLSESector' in table 'v_LorvoVexPositionTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionTrn.qKLSESectorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CshTypeDesc() As String
            Get
                Try 
                    ' CshTypeDesc is the last wrapped String before RevDate. Its catch behaves
                    ' like the others, so any cast failure is reported as DBNull.
                    Return CType(Me(Me.tablev_LorvoVexPositionTrn.CshTypeDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CshTypeDesc' in table 'v_LorvoVexPositionTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionTrn.CshTypeDescColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' RevDate reads a Date with no wrapper. Like CapProcDate, it cannot return a default Date
        ''' for an empty cell, and it throws instead.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RevDate() As Date
            Get
                ' RevDate is not wrapped either. Callers that may see an empty reversal date must
                ' test the cell for DBNull before reading this property.
                Return CType(Me(Me.tablev_LorvoVexPositionTrn.RevDateColumn),Date)
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionTrn.RevDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qIssuerCode() As String
            Get
                ' qIssuerCode is the last wrapped getter in the class. After it, CrossTrade
                ' returns to the unwrapped form.
                Try 
                    Return CType(Me(Me.tablev_LorvoVexPositionTrn.qIssuerCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qIssuerCode' in table 'v_LorvoVexPositionTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionTrn.qIssuerCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CrossTrade narrows to Short like PlaceFlag, including rounding a Decimal cell such as
        ''' 2.5 down to 2, but both an empty cell and an overflow reach the caller without wrapping.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CrossTrade() As Short
            Get
                ' CrossTrade is a Short like PlaceFlag and UTFlag but has no wrapper. An empty
                ' cell raises InvalidCastException instead of StrongTypingException.
                Return CType(Me(Me.tablev_LorvoVexPositionTrn.CrossTradeColumn),Short)
            End Get
            Set
                ' Writing CrossTrade passes the Short through the indexer, which converts it to
                ' the column's DataType, and the row state and change events follow the same rules
                ' as every other setter here.
                Me(Me.tablev_LorvoVexPositionTrn.CrossTradeColumn) = value
            End Set
        End Property
        
    End Class
    
End Class

End Namespace
