Option Strict Off
Option Explicit On

Imports System
Imports System.Data


Namespace RS_SysaVel
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class pLorvoVexSettTranRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' DebuggerNonUserCode lets the debugger step over these accessor bodies when only user
            ''' code is debugged. An exception from a cast inside them is reported at the calling
            ''' line rather than inside the property.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qCPCode() As String
                Get
                    ' This getter has no DBNull guard, unlike qTrnCode and every property after
                    ' it. If the cell holds DBNull, the cast throws a plain InvalidCastException
                    ' instead of a StrongTypingException naming the column. The same holds for
                    ' each property from qCPCode through KeyInBy, so callers catching only
                    ' StrongTypingException will miss failures on these columns.
                    Return CType(Me(Me.tablepLorvoVexSettTran.qCPCodeColumn),String)
                End Get
                Set
                    ' Writes go through the DataRow indexer. That indexer checks the value against
                    ' the column and raises the table's ColumnChanging and ColumnChanged events,
                    ' so a rejected value or a handler that throws surfaces from this setter. The
                    ' typed parameter offers no way to pass DBNull.Value; clearing a cell needs
                    ' the row indexer directly.
                    Me(Me.tablepLorvoVexSettTran.qCPCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Each accessor reaches its cell through a DataColumn object exposed by the
            ''' tablepLorvoVexSettTran member, not through a column name string. Indexing the row by
            ''' a DataColumn avoids a search of the column collection by name on every read or
            ''' write, and the typed property ties the caller to one column at compile time.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qPaymentModeID() As String
                Get
                    ' For a cell that already holds a String, the conversion returns the stored
                    ' text exactly as it is, with no trimming or change of case. An empty string
                    ' is a real value, distinct from DBNull, and comes back as an empty string.
                    Return CType(Me(Me.tablepLorvoVexSettTran.qPaymentModeIDColumn),String)
                End Get
                Set
                    ' Outside BeginEdit, each assignment is committed as its own change and raises
                    ' the row change events once. Setting five of these properties one after
                    ' another raises those events five times. Wrapping the assignments in
                    ' BeginEdit and EndEdit groups them into one change.
                    Me(Me.tablepLorvoVexSettTran.qPaymentModeIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Account identifiers are kept as String. Text such as "00123" keeps its leading
            ''' zeros, which a numeric type would drop, giving 123. Callers should not parse these
            ''' values into numbers.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SettleBankAcc() As String
                Get
                    ' Strings are immutable, so a caller that changes the returned text builds a
                    ' new string and leaves the cell as it was. Only the setter writes the cell.
                    Return CType(Me(Me.tablepLorvoVexSettTran.SettleBankAccColumn),String)
                End Get
                Set
                    ' When the row belongs to a table and is Unchanged, a write here moves its
                    ' RowState to Modified. A later update through a data adapter then includes
                    ' the row, and AcceptChanges returns it to Unchanged.
                    Me(Me.tablepLorvoVexSettTran.SettleBankAccColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal is a value type, so this setter cannot record that there is no amount. A
            ''' Decimal variable that was never assigned holds 0, and passing it here writes 0 into
            ''' the cell. It does not leave the cell empty.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BankedAmt() As Decimal
                Get
                    ' BankedAmt, SettleAmt, FXGainsAmt, FCSettAmt, FCSettCostAmt, RoundAdj,
                    ' WSProfit and WSSettledValue are Decimal, so sums of them stay exact in base
                    ' ten. Keep any arithmetic on them in Decimal. Multiplying one by a Double
                    ' price turns the whole expression into Double arithmetic.
                    Return CType(Me(Me.tablepLorvoVexSettTran.BankedAmtColumn),Decimal)
                End Get
                Set
                    ' Decimal keeps its scale when stored and read back. 1.50 and 1.5 compare
                    ' equal, but ToString gives "1.50" for the first and "1.5" for the second.
                    ' Formatted output can therefore change with how the amount was produced.
                    Me(Me.tablepLorvoVexSettTran.BankedAmtColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' BankGL, SettleGL, FXGainsGL, FCSettGL and FCSettCostGL each follow an amount
            ''' property with a similar name. Each setter writes only its own cell, so setting an
            ''' amount neither fills nor checks the code next to it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BankGL() As String
                Get
                    ' The getter reads the default version of the cell each time it is called,
                    ' with no caching. Two reads with a write in between can return different
                    ' text.
                    Return CType(Me(Me.tablepLorvoVexSettTran.BankGLColumn),String)
                End Get
                Set
                    Me(Me.tablepLorvoVexSettTran.BankGLColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' SettleAmt holds a Decimal, so differences of amounts are exact. For example, 100.10
            ''' - 100.00 gives exactly 0.10. A test for a zero difference with = therefore works
            ''' here, where it could fail on Double values.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SettleAmt() As Decimal
                Get
                    ' Decimal reaches only about 7.9E+28 in magnitude. Converting a Double result
                    ' to Decimal before it is stored here throws OverflowException when the Double
                    ' is larger than that, for example 1E+30.
                    Return CType(Me(Me.tablepLorvoVexSettTran.SettleAmtColumn),Decimal)
                End Get
                Set
                    ' The setter accepts any Decimal, whether negative, zero or positive. A sign
                    ' convention for settlements must be kept by the code that computes the
                    ' amount.
                    Me(Me.tablepLorvoVexSettTran.SettleAmtColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' As with the other String columns, the getter returns the text unchanged, and the
            ''' setter writes whatever text it is given with no format check.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SettleGL() As String
                Get
                    Return CType(Me(Me.tablepLorvoVexSettTran.SettleGLColumn),String)
                End Get
                Set
                    Me(Me.tablepLorvoVexSettTran.SettleGLColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' FXGainsAmt is a Decimal with no sign rule in this class. A negative value is stored
            ''' as given.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FXGainsAmt() As Decimal
                Get
                    Return CType(Me(Me.tablepLorvoVexSettTran.FXGainsAmtColumn),Decimal)
                End Get
                Set
                    ' The write goes straight to the cell. No other amount on the row is
                    ' recomputed, so any totals that depend on FXGainsAmt must be updated by the
                    ' caller.
                    Me(Me.tablepLorvoVexSettTran.FXGainsAmtColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FXGainsGL() As String
                Get
                    Return CType(Me(Me.tablepLorvoVexSettTran.FXGainsGLColumn),String)
                End Get
                Set
                    Me(Me.tablepLorvoVexSettTran.FXGainsGLColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' FCSettAmt and FCSettCostAmt are separate cells. Nothing here relates one to the
            ''' other or to SettleAmt, so a caller that changes one has to keep the others
            ''' consistent itself.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FCSettAmt() As Decimal
                Get
                    Return CType(Me(Me.tablepLorvoVexSettTran.FCSettAmtColumn),Decimal)
                End Get
                Set
                    ' Storing a converted amount here means first turning a Double result into
                    ' Decimal. That conversion keeps at most 15 significant digits of the Double.
                    Me(Me.tablepLorvoVexSettTran.FCSettAmtColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FCSettGL() As String
                Get
                    Return CType(Me(Me.tablepLorvoVexSettTran.FCSettGLColumn),String)
                End Get
                Set
                    Me(Me.tablepLorvoVexSettTran.FCSettGLColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' FCSettCostAmt follows the same Decimal rules as the other amounts. An unassigned
            ''' Decimal written here stores 0, not an empty cell.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FCSettCostAmt() As Decimal
                Get
                    Return CType(Me(Me.tablepLorvoVexSettTran.FCSettCostAmtColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepLorvoVexSettTran.FCSettCostAmtColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FCSettCostGL() As String
                Get
                    Return CType(Me(Me.tablepLorvoVexSettTran.FCSettCostGLColumn),String)
                End Get
                Set
                    Me(Me.tablepLorvoVexSettTran.FCSettCostGLColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' PaymentRef, VoucherNo and TrialBalanceRef are plain String columns. The class does
            ''' not keep them unique or in step with any other row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PaymentRef() As String
                Get
                    Return CType(Me(Me.tablepLorvoVexSettTran.PaymentRefColumn),String)
                End Get
                Set
                    Me(Me.tablepLorvoVexSettTran.PaymentRefColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' VoucherNo and qVoucherID are two separate cells on the same row. Neither setter
            ''' reads or updates the other.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property VoucherNo() As String
                Get
                    Return CType(Me(Me.tablepLorvoVexSettTran.VoucherNoColumn),String)
                End Get
                Set
                    Me(Me.tablepLorvoVexSettTran.VoucherNoColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' An empty string written here is a stored value. It is not DBNull, so a later test
            ''' for DBNull on this cell is false.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TrialBalanceRef() As String
                Get
                    Return CType(Me(Me.tablepLorvoVexSettTran.TrialBalanceRefColumn),String)
                End Get
                Set
                    Me(Me.tablepLorvoVexSettTran.TrialBalanceRefColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Read in an If with Option Strict Off, a Short is converted to Boolean, where 0
            ''' becomes False and any other value becomes True. So 1, -1 and 2 all test True.
            ''' Assigning True to this property stores -1, not 1.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ReversalFlag() As Short
                Get
                    ' Short holds only -32768 to 32767. With Option Strict Off, an Integer or Long
                    ' can be assigned to this property without an explicit conversion. A value
                    ' outside that range then throws OverflowException at the assignment instead
                    ' of being truncated.
                    Return CType(Me(Me.tablepLorvoVexSettTran.ReversalFlagColumn),Short)
                End Get
                Set
                    ' The setter accepts any Short. No range of flag values is enforced here
                    ' beyond what the column itself checks.
                    Me(Me.tablepLorvoVexSettTran.ReversalFlagColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' A rounding step that produces RoundAdj should state its midpoint mode.
            ''' Math.Round(2.345D, 2) gives 2.34 by default because it rounds half to even, while
            ''' MidpointRounding.AwayFromZero gives 2.35.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property RoundAdj() As Decimal
                Get
                    ' This getter returns the adjustment exactly as stored, with no rounding of
                    ' its own.
                    Return CType(Me(Me.tablepLorvoVexSettTran.RoundAdjColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepLorvoVexSettTran.RoundAdjColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' A Date variable that was never assigned holds #1/1/0001#. Passing it to this setter
            ''' stores that date, since the typed parameter cannot express an empty cell.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInDate() As Date
                Get
                    ' KeyInDate has no DBNull guard. An empty cell makes this cast throw
                    ' InvalidCastException, since a Date cannot hold DBNull.
                    Return CType(Me(Me.tablepLorvoVexSettTran.KeyInDateColumn),Date)
                End Get
                Set
                    ' Writing Date.Now stores the time of day, while Date.Today stores midnight.
                    ' Two entries made on the same day then compare equal only if both came from
                    ' Date.Today or had their time part dropped.
                    Me(Me.tablepLorvoVexSettTran.KeyInDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' KeyInBy is stored as free text. No check links it to any other value on the row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInBy() As String
                Get
                    Return CType(Me(Me.tablepLorvoVexSettTran.KeyInByColumn),String)
                End Get
                Set
                    Me(Me.tablepLorvoVexSettTran.KeyInByColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' To test for an empty cell before reading one of the guarded properties, compare the
            ''' cell read through the row indexer with DBNull.Value, or use Convert.IsDBNull. Doing
            ''' so avoids relying on the exception thrown below.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qTrnCode() As String
                Get
                    Try 
                        ' Reading through the indexer returns the row's default version. While the
                        ' row is inside BeginEdit, that is the proposed value not yet committed;
                        ' otherwise it is the current value. Reading a row that has been deleted
                        ' throws DeletedRowInaccessibleException, which is not caught here.
                        Return CType(Me(Me.tablepLorvoVexSettTran.qTrnCodeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        ' Only InvalidCastException is turned into this error, so the text always
                        ' says DBNull even when the cell held a non-null value that could not be
                        ' converted to String. The caught exception is kept as the inner
                        ' exception. Any other exception from the read, such as the one for a
                        ' deleted row, passes through unchanged. The same pattern repeats for
                        ' every property from here to the end of the class.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qTrnCode' in table 'pLorvoVexSettTran' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The setter writes the text as given. Because the typed parameter is String,
                    ' a DBNull cannot be passed through this property.
                    Me(Me.tablepLorvoVexSettTran.qTrnCodeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qProductType() As String
                Get
                    Try 
                        ' The cast goes through the same row indexer as the unguarded properties.
                        ' Only the handling of a failed conversion differs.
                        Return CType(Me(Me.tablepLorvoVexSettTran.qProductTypeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        ' The column and table names in this message are literal text. Renaming
                        ' the column or the table does not change the message, so the message must
                        ' be updated by hand.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qProductType' in table 'pLorvoVexSettTran' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Like the other setters, this one writes a single cell and raises that
                    ' column's change events.
                    Me(Me.tablepLorvoVexSettTran.qProductTypeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SettleID() As String
                Get
                    Try 
                        ' SettleID is read and written as plain text. The class does not enforce
                        ' uniqueness across rows; any key constraint rests with the table.
                        Return CType(Me(Me.tablepLorvoVexSettTran.SettleIDColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'SettleID' in table 'pLorvoVexSettTran' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepLorvoVexSettTran.SettleIDColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SettleGroup() As String
                Get
                    Try 
                        ' SettleGroup is a String, and this class does not check that rows sharing
                        ' a group agree on any other column.
                        Return CType(Me(Me.tablepLorvoVexSettTran.SettleGroupColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'SettleGroup' in table 'pLorvoVexSettTran' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepLorvoVexSettTran.SettleGroupColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qVoucherID() As String
                Get
                    Try 
                        ' The row exposes this String value and the VoucherNo text as separate
                        ' cells. Reading one says nothing about the other.
                        Return CType(Me(Me.tablepLorvoVexSettTran.qVoucherIDColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qVoucherID' in table 'pLorvoVexSettTran' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepLorvoVexSettTran.qVoucherIDColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MasterBuyID() As String
                Get
                    Try 
                        ' MasterBuyID is a plain String cell. Setting it does not look up or
                        ' validate another row.
                        Return CType(Me(Me.tablepLorvoVexSettTran.MasterBuyIDColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'MasterBuyID' in table 'pLorvoVexSettTran' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepLorvoVexSettTran.MasterBuyIDColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qTranMethod() As Short
                Get
                    Try 
                        ' The catch below handles only InvalidCastException. If the conversion to
                        ' Short fails for range rather than type, the resulting OverflowException
                        ' reaches the caller unwrapped.
                        Return CType(Me(Me.tablepLorvoVexSettTran.qTranMethodColumn),Short)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qTranMethod' in table 'pLorvoVexSettTran' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Any Short is accepted. The meaning of each value is left to the code that
                    ' reads it.
                    Me(Me.tablepLorvoVexSettTran.qTranMethodColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qCDSAcc() As String
                Get
                    Try 
                        ' As with SettleBankAcc, the account text keeps any leading zeros. Callers
                        ' should not convert it to a number.
                        Return CType(Me(Me.tablepLorvoVexSettTran.qCDSAccColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qCDSAcc' in table 'pLorvoVexSettTran' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepLorvoVexSettTran.qCDSAccColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TradeDate() As Date
                Get
                    Try 
                        ' Date is a value type, so this getter has no null to return. A DBNull
                        ' cell can only be reported through the exception below. A caller that may
                        ' meet an empty cell has to test the cell for DBNull before reading the
                        ' property. The same applies to ValueDate, PayDate and MaturityDate.
                        Return CType(Me(Me.tablepLorvoVexSettTran.TradeDateColumn),Date)
                    Catch e As Global.System.InvalidCastException
                        ' A StrongTypingException here wraps the original InvalidCastException as
                        ' its inner exception. Checking that inner exception shows the real
                        ' conversion failure.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'TradeDate' in table 'pLorvoVexSettTran' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' A Date written here keeps its time of day. Code that compares trade, value,
                    ' pay or maturity dates as calendar days has to drop the time part itself, or
                    ' two entries on the same day can compare unequal.
                    Me(Me.tablepLorvoVexSettTran.TradeDateColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ValueDate() As Date
                Get
                    Try 
                        ' No order is enforced between dates. This setter accepts a value date
                        ' earlier than TradeDate, and the same holds for PayDate and MaturityDate.
                        Return CType(Me(Me.tablepLorvoVexSettTran.ValueDateColumn),Date)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'ValueDate' in table 'pLorvoVexSettTran' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' An unassigned Date written here stores #1/1/0001#, which then reads back as
                    ' a valid date rather than raising the DBNull error.
                    Me(Me.tablepLorvoVexSettTran.ValueDateColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PayDate() As Date
                Get
                    Try 
                        ' PayDate is read with the same guard as the other dates. A DBNull cell
                        ' raises StrongTypingException, not a default date.
                        Return CType(Me(Me.tablepLorvoVexSettTran.PayDateColumn),Date)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'PayDate' in table 'pLorvoVexSettTran' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepLorvoVexSettTran.PayDateColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MaturityDate() As Date
                Get
                    Try 
                        ' A comparison of MaturityDate with another date includes the time of day
                        ' unless the caller drops it. For example, 5 March at 00:00 and 5 March at
                        ' 17:00 compare unequal.
                        Return CType(Me(Me.tablepLorvoVexSettTran.MaturityDateColumn),Date)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'MaturityDate' in table 'pLorvoVexSettTran' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepLorvoVexSettTran.MaturityDateColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qAssetAccType() As String
                Get
                    Try 
                        ' qAssetAccType is stored as text, with no check against any list of
                        ' allowed values.
                        Return CType(Me(Me.tablepLorvoVexSettTran.qAssetAccTypeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qAssetAccType' in table 'pLorvoVexSettTran' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepLorvoVexSettTran.qAssetAccTypeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TranPrice() As Double
                Get
                    Try 
                        ' TranPrice, fTranRefPrice, WSPrice, WSYTM and ExchgRateSF are Double,
                        ' while the amounts are Decimal. Doubles hold most decimal fractions only
                        ' approximately. For example, 0.1 + 0.2 as Double gives
                        ' 0.30000000000000004, but as Decimal it gives exactly 0.3. An expression
                        ' that mixes one of these prices with a Decimal amount is evaluated as
                        ' Double, so round-off can enter before the result is stored back.
                        Return CType(Me(Me.tablepLorvoVexSettTran.TranPriceColumn),Double)
                    Catch e As Global.System.InvalidCastException
                        ' Only the InvalidCastException is caught. An OverflowException from an
                        ' out-of-range conversion passes through unwrapped.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'TranPrice' in table 'pLorvoVexSettTran' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The setter accepts any Double, including NaN and Infinity. Converting such a
                    ' price to Decimal later throws OverflowException.
                    Me(Me.tablepLorvoVexSettTran.TranPriceColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property fTranRefPrice() As Double
                Get
                    Try 
                        ' Comparing two Double prices with = can fail after arithmetic. For
                        ' example, 0.1 + 0.2 = 0.3 is False as Double. A comparison within a small
                        ' tolerance is needed instead.
                        Return CType(Me(Me.tablepLorvoVexSettTran.fTranRefPriceColumn),Double)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'fTranRefPrice' in table 'pLorvoVexSettTran' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepLorvoVexSettTran.fTranRefPriceColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property WSPrice() As Double
                Get
                    Try 
                        ' WSPrice is a Double like TranPrice. Nothing here relates the two, so the
                        ' caller keeps them consistent.
                        Return CType(Me(Me.tablepLorvoVexSettTran.WSPriceColumn),Double)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'WSPrice' in table 'pLorvoVexSettTran' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepLorvoVexSettTran.WSPriceColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property WSYTM() As Double
                Get
                    Try 
                        ' WSYTM has no unit or scale enforced here. The setter stores whatever
                        ' Double it is given.
                        Return CType(Me(Me.tablepLorvoVexSettTran.WSYTMColumn),Double)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'WSYTM' in table 'pLorvoVexSettTran' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepLorvoVexSettTran.WSYTMColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property WSProfit() As Decimal
                Get
                    Try 
                        ' Converting a Double result to Decimal for WSProfit keeps 15 significant
                        ' digits. CDec(0.1 + 0.2) gives 0.3, so very small binary errors vanish,
                        ' but larger accumulated ones remain.
                        Return CType(Me(Me.tablepLorvoVexSettTran.WSProfitColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'WSProfit' in table 'pLorvoVexSettTran' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The setter stores the Decimal with its scale. Rounding to a currency
                    ' precision, if required, must happen before this call.
                    Me(Me.tablepLorvoVexSettTran.WSProfitColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property WSSettledValue() As Decimal
                Get
                    Try 
                        ' WSSettledValue is a separate Decimal cell. It is not recomputed from
                        ' WSPrice or any amount when those change.
                        Return CType(Me(Me.tablepLorvoVexSettTran.WSSettledValueColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'WSSettledValue' in table 'pLorvoVexSettTran' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepLorvoVexSettTran.WSSettledValueColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SettCurrency() As String
                Get
                    Try 
                        ' SettCurrency is optional and stored as free text. This property applies
                        ' no check on length or code format, so any such rule rests with the
                        ' column definition or the caller.
                        Return CType(Me(Me.tablepLorvoVexSettTran.SettCurrencyColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'SettCurrency' in table 'pLorvoVexSettTran' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The setter writes the text as given, so "usd" and "USD" are stored as
                    ' different values.
                    Me(Me.tablepLorvoVexSettTran.SettCurrencyColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qBankAccNo() As String
                Get
                    Try 
                        ' qBankAccNo and SettleBankAcc are distinct cells. Neither setter copies
                        ' its value into the other.
                        Return CType(Me(Me.tablepLorvoVexSettTran.qBankAccNoColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qBankAccNo' in table 'pLorvoVexSettTran' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepLorvoVexSettTran.qBankAccNoColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PaymentEntity() As String
                Get
                    Try 
                        ' PaymentEntity is plain text with no link enforced to any other column.
                        Return CType(Me(Me.tablepLorvoVexSettTran.PaymentEntityColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'PaymentEntity' in table 'pLorvoVexSettTran' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepLorvoVexSettTran.PaymentEntityColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qStockCode() As String
                Get
                    Try 
                        ' qStockCode is stored as given. Spaces and case are kept, so " ABC" and
                        ' "ABC" are different values.
                        Return CType(Me(Me.tablepLorvoVexSettTran.qStockCodeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qStockCode' in table 'pLorvoVexSettTran' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepLorvoVexSettTran.qStockCodeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ContractNote() As String
                Get
                    Try 
                        ' ContractNote is read through the same guard as the other String
                        ' properties. A DBNull cell raises StrongTypingException.
                        Return CType(Me(Me.tablepLorvoVexSettTran.ContractNoteColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'ContractNote' in table 'pLorvoVexSettTran' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepLorvoVexSettTran.ContractNoteColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ExchgRateSF() As Double
                Get
                    Try 
                        ' ExchgRateSF is a Double like the prices. Converting an amount with it
                        ' yields a Double that must be converted back to Decimal before it is
                        ' stored in an amount column. That conversion keeps at most the precision
                        ' the Double carried.
                        Return CType(Me(Me.tablepLorvoVexSettTran.ExchgRateSFColumn),Double)
                    Catch e As Global.System.InvalidCastException
                        ' The message names DBNull even when a stored value merely failed to
                        ' convert to Double.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'ExchgRateSF' in table 'pLorvoVexSettTran' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' A rate of 0 is accepted. Dividing a Decimal amount by it, such as 100D /
                    ' 0.0, is done in Double and gives Infinity. Converting that result to Decimal
                    ' then throws OverflowException.
                    Me(Me.tablepLorvoVexSettTran.ExchgRateSFColumn) = value
                End Set
            End Property
            
        End Class
        
    End Class
    
End Namespace
