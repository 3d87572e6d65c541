' Gives typed read and write access to the columns of one row of the pLorvoVexSettTran table in
' the DsProGenBo dataset. Each property reads or writes a single cell through the DataRow indexer,
' keyed by the DataColumn object that the row's table reference exposes. Reads convert the stored
' Object with CType, and writes hand the value straight to the indexer, which applies the column's
' type and constraint rules and raises the table's column change events. The first eleven
' properties convert without a guard. Every property from qTrnCode down catches the
' InvalidCastException that a DBNull cell causes and rethrows it as a StrongTypingException naming
' the column and table.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_CashService
Partial Public Class DsProGenBo
    Inherits DataSet
    
    Partial Public Class pLorvoVexSettTranRow
        Inherits DataRow
        
        ''' <summary>
        ''' This getter has no DBNull guard, nor do the ten after it. A DBNull cell makes CType
        ''' raise InvalidCastException straight to the caller rather than the StrongTypingException
        ''' used further down, so callers of these eleven properties must only read them when the
        ''' cell is filled.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property FCSettAmt() As Decimal
            Get
                ' The DataRow indexer returns the default version of the value. That is the
                ' proposed value while an edit opened with BeginEdit is pending, otherwise the
                ' current value, so a read inside an edit sees uncommitted writes.
                Return CType(Me(Me.tablepLorvoVexSettTran.FCSettAmtColumn),Decimal)
            End Get
            Set
                ' Decimal is a value type, so assigning Nothing through this setter stores 0, not
                ' DBNull. None of the value-typed setters in this class can put DBNull into their
                ' column.
                Me(Me.tablepLorvoVexSettTran.FCSettAmtColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' In Visual Basic, CType from DBNull to String throws InvalidCastException rather than
        ''' returning Nothing or empty text. An unfilled GL cell therefore fails on read here, even
        ''' though String itself could hold Nothing.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property FCSettGL() As String
            Get
                Return CType(Me(Me.tablepLorvoVexSettTran.FCSettGLColumn),String)
            End Get
            Set
                ' The indexer enforces the column's own rules: a string longer than a MaxLength
                ' set on the column is rejected by DataRow with an exception, and ColumnChanging
                ' and ColumnChanged are raised before the value is kept.
                Me(Me.tablepLorvoVexSettTran.FCSettGLColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property FCSettCostAmt() As Decimal
            Get
                ' Indexing by the DataColumn object rather than by the column name skips a name
                ' lookup on every access. It also keeps working if the column's caption or name
                ' casing differs from what a caller would type.
                Return CType(Me(Me.tablepLorvoVexSettTran.FCSettCostAmtColumn),Decimal)
            End Get
            Set
                ' Writing on an Unchanged row moves its RowState to Modified, while an Added row
                ' stays Added. AcceptChanges or RejectChanges on the row later decide whether this
                ' value becomes the original or is thrown away.
                Me(Me.tablepLorvoVexSettTran.FCSettCostAmtColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property FCSettCostGL() As String
            Get
                ' If the row has been deleted, reading through the indexer raises
                ' DeletedRowInaccessibleException. That happens before any conversion, so no
                ' getter in this class, guarded or not, turns it into another exception.
                Return CType(Me(Me.tablepLorvoVexSettTran.FCSettCostGLColumn),String)
            End Get
            Set
                ' During BeginEdit this write is only proposed: EndEdit commits it, and CancelEdit
                ' restores the value the cell had before the edit began.
                Me(Me.tablepLorvoVexSettTran.FCSettCostGLColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PaymentRef() As String
            Get
                ' The getter returns the stored text exactly as kept in the cell. It does no
                ' trimming or case change, so two references that differ only by trailing spaces
                ' read back as different strings.
                Return CType(Me(Me.tablepLorvoVexSettTran.PaymentRefColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.PaymentRefColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property VoucherNo() As String
            Get
                ' Same unguarded pattern as FCSettGL: a filled cell returns its text, and a DBNull
                ' cell raises InvalidCastException from the conversion.
                Return CType(Me(Me.tablepLorvoVexSettTran.VoucherNoColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.VoucherNoColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TrialBalanceRef() As String
            Get
                ' A caller that may meet an empty cell in any of these first eleven columns should
                ' test it with DataRow.IsNull first, because the getter offers no fallback value.
                Return CType(Me(Me.tablepLorvoVexSettTran.TrialBalanceRefColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.TrialBalanceRefColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ReversalFlag() As Short
            Get
                ' CType to Short returns the stored flag as a 16-bit integer in the range -32768
                ' to 32767. A stored 1 reads back as 1; the getter does not limit the flag to any
                ' smaller set of values.
                Return CType(Me(Me.tablepLorvoVexSettTran.ReversalFlagColumn),Short)
            End Get
            Set
                ' Assigning Nothing stores 0, the same as an explicit 0, so after a write through
                ' this setter an unset flag cannot be told apart from a zero flag.
                Me(Me.tablepLorvoVexSettTran.ReversalFlagColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property RoundAdj() As Decimal
            Get
                ' Decimal keeps exact base-10 digits. An adjustment of 0.01 reads back as exactly
                ' 0.01, whereas a Double column would hold the nearest binary approximation.
                Return CType(Me(Me.tablepLorvoVexSettTran.RoundAdjColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.RoundAdjColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                ' Date maps to System.DateTime, and the getter returns the stored value with its
                ' time of day, so a key-in time of 14:30 is not truncated to midnight here.
                Return CType(Me(Me.tablepLorvoVexSettTran.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.KeyInDateColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                ' This is the last of the unguarded getters; a DBNull cell raises
                ' InvalidCastException directly.
                Return CType(Me(Me.tablepLorvoVexSettTran.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.KeyInByColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' From here to the end every getter wraps its conversion. The InvalidCastException from
        ''' CType on a DBNull cell is caught and rethrown as StrongTypingException, with the
        ''' original kept as InnerException.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qTrnCode() As String
            Get
                ' Only InvalidCastException is caught. DeletedRowInaccessibleException,
                ' OverflowException or anything else raised by the indexer or the conversion
                ' passes through unwrapped.
                Try 
                    Return CType(Me(Me.tablepLorvoVexSettTran.qTrnCodeColumn),String)
                Catch e As InvalidCastException
                    ' The message names the column and table as fixed text. It does not read the
                    ' column's name at run time, so a renamed column leaves this text unchanged.
                    Throw New StrongTypingException("The value for column 'qTrnCode' in table 'pLorvoVexSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                ' Setters in the guarded block have no try block either. Errors raised by the
                ' indexer while writing reach the caller exactly as the DataRow throws them.
                Me(Me.tablepLorvoVexSettTran.qTrnCodeColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qProductType() As String
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexSettTran.qProductTypeColumn),String)
                Catch e As InvalidCastException
                    ' StrongTypingException derives from DataException, so a caller that catches
                    ' DataException also catches this one, and InnerException still carries the
                    ' conversion message.
                    Throw New StrongTypingException("The value for column 'qProductType' in table 'pLorvoVexSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.qProductTypeColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SettleID() As String
            Get
                Try 
                    ' An empty string is a real value, distinct from DBNull, and reads back
                    ' without throwing; only a DBNull cell reaches the catch.
                    Return CType(Me(Me.tablepLorvoVexSettTran.SettleIDColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'SettleID' in table 'pLorvoVexSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.SettleIDColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SettleGroup() As String
            Get
                Try 
                    ' The getter returns whatever grouping text the cell holds. It does not
                    ' compare it with SettleID or any other column of the row.
                    Return CType(Me(Me.tablepLorvoVexSettTran.SettleGroupColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'SettleGroup' in table 'pLorvoVexSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.SettleGroupColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qVoucherID() As String
            Get
                Try 
                    ' A DBNull cell here raises a StrongTypingException whose message names
                    ' qVoucherID. The voucher text of VoucherNo, read by the unguarded getter
                    ' above, is a separate column.
                    Return CType(Me(Me.tablepLorvoVexSettTran.qVoucherIDColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'qVoucherID' in table 'pLorvoVexSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.qVoucherIDColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MasterBuyID() As String
            Get
                Try 
                    ' The getter reads this row only. It looks up no related row, so a value with
                    ' no matching record elsewhere still reads back normally.
                    Return CType(Me(Me.tablepLorvoVexSettTran.MasterBuyIDColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'MasterBuyID' in table 'pLorvoVexSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.MasterBuyIDColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qTranMethod() As Short
            Get
                Try 
                    ' CType to Short yields a value in -32768 to 32767. A conversion failure of a
                    ' kind other than InvalidCastException, such as OverflowException, is not
                    ' rewrapped by this catch.
                    Return CType(Me(Me.tablepLorvoVexSettTran.qTranMethodColumn),Short)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'qTranMethod' in table 'pLorvoVexSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                ' Nothing assigned here stores 0, because Short is a value type; the setter cannot
                ' write DBNull into the method column.
                Me(Me.tablepLorvoVexSettTran.qTranMethodColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qCDSAcc() As String
            Get
                Try 
                    ' Account text is returned exactly as stored, with no formatting or
                    ' check-digit handling in this getter.
                    Return CType(Me(Me.tablepLorvoVexSettTran.qCDSAccColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'qCDSAcc' in table 'pLorvoVexSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.qCDSAccColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TradeDate() As Date
            Get
                Try 
                    ' A Date getter has no Nothing result for a missing date; DBNull always leads
                    ' to the StrongTypingException. Test the cell with DataRow.IsNull before
                    ' reading when the trade date may be absent.
                    Return CType(Me(Me.tablepLorvoVexSettTran.TradeDateColumn),Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'TradeDate' in table 'pLorvoVexSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning Nothing stores DateTime.MinValue rather than DBNull, so a cleared date
                ' written through this setter reads back as that minimum value, not as an empty
                ' cell.
                Me(Me.tablepLorvoVexSettTran.TradeDateColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ValueDate() As Date
            Get
                Try 
                    ' The getters do not compare dates with each other. Any ordering between
                    ' TradeDate, ValueDate, PayDate and MaturityDate is not enforced by these
                    ' properties.
                    Return CType(Me(Me.tablepLorvoVexSettTran.ValueDateColumn),Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'ValueDate' in table 'pLorvoVexSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.ValueDateColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PayDate() As Date
            Get
                Try 
                    ' Same guarded pattern as the other date getters: a filled cell returns its
                    ' DateTime, and DBNull raises StrongTypingException naming PayDate.
                    Return CType(Me(Me.tablepLorvoVexSettTran.PayDateColumn),Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'PayDate' in table 'pLorvoVexSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.PayDateColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MaturityDate() As Date
            Get
                Try 
                    ' Reading returns the stored maturity value as is. No date arithmetic, such as
                    ' days to maturity, is done in this class.
                    Return CType(Me(Me.tablepLorvoVexSettTran.MaturityDateColumn),Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'MaturityDate' in table 'pLorvoVexSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.MaturityDateColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qAssetAccType() As String
            Get
                Try 
                    ' Returns the stored account-type text; the getter does not map it to any
                    ' other code.
                    Return CType(Me(Me.tablepLorvoVexSettTran.qAssetAccTypeColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'qAssetAccType' in table 'pLorvoVexSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.qAssetAccTypeColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TranPrice() As Double
            Get
                Try 
                    ' Double columns hold binary floating point, so a price entered as a decimal
                    ' literal comes back as the nearest Double and may differ from that literal in
                    ' its last digits.
                    Return CType(Me(Me.tablepLorvoVexSettTran.TranPriceColumn),Double)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'TranPrice' in table 'pLorvoVexSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                ' Under Option Strict Off, passing a Decimal here converts implicitly. Converting
                ' this Double back to Decimal for use with amounts such as WSProfit raises
                ' OverflowException above Decimal's limit of about 7.9E28.
                Me(Me.tablepLorvoVexSettTran.TranPriceColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property fTranRefPrice() As Double
            Get
                Try 
                    ' Reads the reference price separately from TranPrice. Neither getter derives
                    ' one from the other.
                    Return CType(Me(Me.tablepLorvoVexSettTran.fTranRefPriceColumn),Double)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'fTranRefPrice' in table 'pLorvoVexSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.fTranRefPriceColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property WSPrice() As Double
            Get
                Try 
                    ' Same Double handling as TranPrice: the stored binary value is returned, and
                    ' a DBNull cell raises StrongTypingException naming WSPrice.
                    Return CType(Me(Me.tablepLorvoVexSettTran.WSPriceColumn),Double)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'WSPrice' in table 'pLorvoVexSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.WSPriceColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property WSYTM() As Double
            Get
                Try 
                    ' The yield is returned as the stored Double. This getter applies no scaling,
                    ' so whether 5 or 0.05 means five percent depends entirely on what was
                    ' written.
                    Return CType(Me(Me.tablepLorvoVexSettTran.WSYTMColumn),Double)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'WSYTM' in table 'pLorvoVexSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.WSYTMColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property WSProfit() As Decimal
            Get
                Try 
                    ' The profit is read as stored, not computed here from WSPrice, TranPrice or a
                    ' cost column.
                    Return CType(Me(Me.tablepLorvoVexSettTran.WSProfitColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'WSProfit' in table 'pLorvoVexSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.WSProfitColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property WSSettledValue() As Decimal
            Get
                Try 
                    ' Decimal keeps the settled value exact to the digits stored, for example
                    ' 1000000.25 reads back with its cents intact.
                    Return CType(Me(Me.tablepLorvoVexSettTran.WSSettledValueColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'WSSettledValue' in table 'pLorvoVexSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.WSSettledValueColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SettCurrency() As String
            Get
                Try 
                    ' The currency text is returned without validation against any list of codes.
                    Return CType(Me(Me.tablepLorvoVexSettTran.SettCurrencyColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'SettCurrency' in table 'pLorvoVexSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.SettCurrencyColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qBankAccNo() As String
            Get
                Try 
                    ' Returns the stored bank account text unchanged; DBNull raises
                    ' StrongTypingException naming qBankAccNo.
                    Return CType(Me(Me.tablepLorvoVexSettTran.qBankAccNoColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'qBankAccNo' in table 'pLorvoVexSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.qBankAccNoColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PaymentEntity() As String
            Get
                Try 
                    ' Same guarded String pattern: only a DBNull cell reaches the catch.
                    Return CType(Me(Me.tablepLorvoVexSettTran.PaymentEntityColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'PaymentEntity' in table 'pLorvoVexSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.PaymentEntityColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                Try 
                    ' The stock code is read from this row's cell only, with no lookup into
                    ' another table.
                    Return CType(Me(Me.tablepLorvoVexSettTran.qStockCodeColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'qStockCode' in table 'pLorvoVexSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.qStockCodeColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ContractNote() As String
            Get
                Try 
                    ' Returns the stored contract note text; a DBNull cell raises
                    ' StrongTypingException naming ContractNote.
                    Return CType(Me(Me.tablepLorvoVexSettTran.ContractNoteColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'ContractNote' in table 'pLorvoVexSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.ContractNoteColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ExchgRateSF() As Double
            Get
                Try 
                    ' The rate is a Double while the amount columns are Decimal. This class
                    ' multiplies nothing, so any FC-to-SC conversion, and its rounding, is done by
                    ' the caller.
                    Return CType(Me(Me.tablepLorvoVexSettTran.ExchgRateSFColumn),Double)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'ExchgRateSF' in table 'pLorvoVexSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.ExchgRateSFColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TranYTM() As Double
            Get
                Try 
                    ' Stored separately from WSYTM, and the getter does not reconcile the two
                    ' yields.
                    Return CType(Me(Me.tablepLorvoVexSettTran.TranYTMColumn),Double)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'TranYTM' in table 'pLorvoVexSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.TranYTMColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property UnitFaceValue() As Decimal
            Get
                Try 
                    ' Under Option Strict Off, the setter accepts a Double argument by implicit
                    ' conversion to Decimal. A Double of 0.1 becomes Decimal 0.1, because VB's
                    ' conversion rounds to 15 significant digits.
                    Return CType(Me(Me.tablepLorvoVexSettTran.UnitFaceValueColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'UnitFaceValue' in table 'pLorvoVexSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.UnitFaceValueColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CummFV() As Decimal
            Get
                Try 
                    ' The cumulative value is whatever was stored. The getter does not total
                    ' UnitFaceValue across rows.
                    Return CType(Me(Me.tablepLorvoVexSettTran.CummFVColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'CummFV' in table 'pLorvoVexSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.CummFVColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CostSC() As Decimal
            Get
                Try 
                    ' Read exactly as stored; no conversion between CostSC and CostFC happens in
                    ' this class.
                    Return CType(Me(Me.tablepLorvoVexSettTran.CostSCColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'CostSC' in table 'pLorvoVexSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.CostSCColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CostFC() As Decimal
            Get
                Try 
                    ' DBNull raises StrongTypingException naming CostFC. A stored 0 is a real
                    ' value and reads back as 0.
                    Return CType(Me(Me.tablepLorvoVexSettTran.CostFCColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'CostFC' in table 'pLorvoVexSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.CostFCColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CummCost() As Decimal
            Get
                Try 
                    ' Like CummFV, the cumulative cost is not recalculated here from CostSC or
                    ' CostFC; it returns the stored Decimal.
                    Return CType(Me(Me.tablepLorvoVexSettTran.CummCostColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'CummCost' in table 'pLorvoVexSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing a new cumulative cost does not update any other column or row. Keeping
                ' CummCost consistent with the per-row costs is left to the code that sets it.
                Me(Me.tablepLorvoVexSettTran.CummCostColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
