Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_WelneRio
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class pLorvoVexSettTranRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' The properties from here through KeyInBy are read without a Try block. If one of
            ''' these columns ever holds DBNull, its getter fails with a bare InvalidCastException
            ''' that names no column. That is harder to trace than the StrongTypingException thrown
            ''' by the optional fields further down.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qCPCode() As String
                Get
                    ' With Option Strict Off, CType from Object is a conversion done at run time.
                    ' A DBNull value cannot be converted to String, so a required column that is
                    ' empty fails here rather than giving an empty string.
                    Return CType(Me(Me.tablepLorvoVexSettTran.qCPCodeColumn),String)
                End Get
                Set
                    ' Writing through the DataRow indexer applies the column's rules before the
                    ' value is stored. These rules include type conversion, AllowDBNull, MaxLength
                    ' and unique constraints, and the write also raises the table's column-change
                    ' events. On a deleted row the assignment throws
                    ' DeletedRowInaccessibleException. Between BeginEdit and EndEdit the new value
                    ' stays a proposed value and is not yet current.
                    Me(Me.tablepLorvoVexSettTran.qCPCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' qPaymentModeID, like every property in this row class, has no field of its own. Both
            ''' accessors go through the DataRow default indexer, using a column object taken from
            ''' the table field, so each read returns whatever the row holds at that moment and each
            ''' write lands straight in the row. DebuggerNonUserCodeAttribute lets the debugger step
            ''' over these accessors when only user code is shown.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qPaymentModeID() As String
                Get
                    ' The lookup uses the DataColumn object rather than a name string, so no name
                    ' is matched on each read. The indexer throws ArgumentException if the column
                    ' object belongs to a different table from this row's.
                    Return CType(Me(Me.tablepLorvoVexSettTran.qPaymentModeIDColumn),String)
                End Get
                Set
                    ' The setter has no Try around it, so a rejected write keeps the indexer's own
                    ' exception and never becomes a StrongTypingException. For example, text
                    ' longer than the column's MaxLength raises ArgumentException.
                    Me(Me.tablepLorvoVexSettTran.qPaymentModeIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Between BeginEdit and EndEdit the indexer returns the row's default version, which
            ''' for a row under edit is the proposed value. So SettleBankAcc, read right after its
            ''' setter, already shows the new text before EndEdit commits it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SettleBankAcc() As String
                Get
                    ' A String column already holds a String, so the conversion returns the stored
                    ' text without parsing. A value with leading zeros such as 0042 keeps them,
                    ' and spaces and letter case come back exactly as stored.
                    Return CType(Me(Me.tablepLorvoVexSettTran.SettleBankAccColumn),String)
                End Get
                Set
                    ' Once the write is committed, a row that was Unchanged reports RowState
                    ' Modified, and RejectChanges puts the earlier text back.
                    Me(Me.tablepLorvoVexSettTran.SettleBankAccColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Amounts use Decimal, which holds base-10 fractions exactly. For example, 0.10D +
            ''' 0.20D is exactly 0.30D, so sums of settled, banked, gain and cost amounts add up to
            ''' the cent with no drift.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BankedAmt() As Decimal
                Get
                    ' Unboxing keeps the Decimal's scale as stored. 1.50D and 1.5D compare equal
                    ' with =, but ToString gives 1.50 for the first and 1.5 for the second, so
                    ' text built from BankedAmt shows whatever scale was assigned.
                    Return CType(Me(Me.tablepLorvoVexSettTran.BankedAmtColumn),Decimal)
                End Get
                Set
                    ' The setter takes a value type, so it cannot clear the column. Passing
                    ' Nothing stores 0D, not DBNull, and a later read then returns 0 as if it were
                    ' a real amount.
                    Me(Me.tablepLorvoVexSettTran.BankedAmtColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' A deleted row that has not yet been accepted refuses its default version, so reading
            ''' BankGL then throws DeletedRowInaccessibleException before any cast. Its old value
            ''' can be reached only through the indexer with DataRowVersion.Original, which these
            ''' properties never use.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BankGL() As String
                Get
                    Return CType(Me(Me.tablepLorvoVexSettTran.BankGLColumn),String)
                End Get
                Set
                    Me(Me.tablepLorvoVexSettTran.BankGLColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' A Decimal holds at most about 7.9E28 in magnitude. Converting a larger Double into
            ''' the Decimal this setter needs fails with OverflowException before anything reaches
            ''' the row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SettleAmt() As Decimal
                Get
                    ' Each amount here has its own GL string column. Nothing in these accessors
                    ' ties an amount to its GL or checks that banked, settled, gain and cost
                    ' amounts balance against each other. Each value is stored exactly as
                    ' assigned.
                    Return CType(Me(Me.tablepLorvoVexSettTran.SettleAmtColumn),Decimal)
                End Get
                Set
                    ' The full scale is stored, so 10.005D stays 10.005 and is not rounded to
                    ' cents. Any rounding to two places has to happen before the assignment; for
                    ' example, Math.Round(x, 2) turns 10.005D into 10.00D under its default
                    ' round-to-even rule.
                    Me(Me.tablepLorvoVexSettTran.SettleAmtColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' SettleGL is free text read with the same unguarded cast as qCPCode. An empty string
            ''' is a real value here, distinct from DBNull: assigning "" leaves the column non-null,
            ''' and the getter returns "" without throwing.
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
            ''' The sign is kept as given, so an amount assigned as -12.50D reads back as -12.50D.
            ''' Code that expects FXGainsAmt to hold only gains, or only losses, must test the sign
            ''' itself.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FXGainsAmt() As Decimal
                Get
                    Return CType(Me(Me.tablepLorvoVexSettTran.FXGainsAmtColumn),Decimal)
                End Get
                Set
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
            ''' The difference between FCSettAmt and FCSettCostAmt is exact in Decimal, for example
            ''' 1250.00D - 1190.40D = 59.60D. No property here computes, stores or checks such a
            ''' difference.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FCSettAmt() As Decimal
                Get
                    Return CType(Me(Me.tablepLorvoVexSettTran.FCSettAmtColumn),Decimal)
                End Get
                Set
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
            ''' PaymentRef is stored exactly as assigned, so leading or trailing spaces from input
            ''' stay part of the value and make two references that look alike compare unequal. Any
            ''' trimming has to happen before the setter is called.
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
            ''' VoucherNo is required and read without a Try. qVoucherID further down may be empty
            ''' and goes through the StrongTypingException path. Nothing in these accessors keeps
            ''' the two in step.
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
            ''' TrialBalanceRef has the same required-column contract as the strings above. If a row
            ''' is loaded with this column empty, the error comes on the first read of this
            ''' property, not when the row was filled.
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
            ''' ReversalFlag is a Short, not a Boolean. Any value from -32768 to 32767 is accepted,
            ''' and nothing here limits it to 0 or 1. Under Option Strict Off, passing an Integer
            ''' such as 40000 fails with OverflowException during the narrowing conversion, before
            ''' the row is changed.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ReversalFlag() As Short
                Get
                    ' The value comes back as a Short, so code that treats ReversalFlag as true or
                    ' false must choose a rule. With CBool, both 1 and -1 become True and only 0
                    ' becomes False.
                    Return CType(Me(Me.tablepLorvoVexSettTran.ReversalFlagColumn),Short)
                End Get
                Set
                    Me(Me.tablepLorvoVexSettTran.ReversalFlagColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Adding RoundAdj to another Decimal keeps the larger scale, so 100.00D + 0.005D gives
            ''' 100.005D. This property does not force the adjustment to whole cents.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property RoundAdj() As Decimal
                Get
                    Return CType(Me(Me.tablepLorvoVexSettTran.RoundAdjColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepLorvoVexSettTran.RoundAdjColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' A Date keeps its time of day, so a KeyInDate holding 14:30 is not equal to midnight
            ''' of the same day. Matching rows by day needs KeyInDate.Date, or a range from one
            ''' midnight to the next.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInDate() As Date
                Get
                    Return CType(Me(Me.tablepLorvoVexSettTran.KeyInDateColumn),Date)
                End Get
                Set
                    ' Date is a value type, so this setter cannot store DBNull. Passing Nothing
                    ' stores Date.MinValue, which later reads back as an ordinary date.
                    Me(Me.tablepLorvoVexSettTran.KeyInDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' KeyInBy is the last of the unguarded required columns and is returned as stored
            ''' text. Nothing here fills it in or checks its content, so it holds whatever the
            ''' caller assigned.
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
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qTrnCode() As String
                Get
                    ' The columns from here to the end of the class may hold DBNull. Reading an
                    ' empty one raises StrongTypingException instead of giving a default. Code
                    ' that reads an optional field must therefore check for null first and branch
                    ' on the result.
                    Try 
                        Return CType(Me(Me.tablepLorvoVexSettTran.qTrnCodeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        ' Any InvalidCastException raised by the read ends up here, not only one
                        ' caused by DBNull. The message names the column and the table, and the
                        ' original cast error is kept as the inner exception. This getter never
                        ' returns Nothing, an empty string or zero for an empty column. Callers
                        ' that treat an empty value as normal must test the column for DBNull
                        ' before they read it.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qTrnCode' in table 'pLorvoVexSettTran' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The setter takes a String, and DBNull.Value cannot be converted to String.
                    ' This property can therefore fill qTrnCode but cannot empty it; writing
                    ' DBNull.Value through the row indexer does that.
                    Me(Me.tablepLorvoVexSettTran.qTrnCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The getter keeps no cached copy. qProductType can read back fine once and then throw
            ''' on a later read if other code writes DBNull to the column in between.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qProductType() As String
                Get
                    Try 
                        Return CType(Me(Me.tablepLorvoVexSettTran.qProductTypeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        ' StrongTypingException derives from DataException, so a handler that
                        ' catches DataException also catches this failure, together with
                        ' constraint and other data errors.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qProductType' in table 'pLorvoVexSettTran' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepLorvoVexSettTran.qProductTypeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' SettleID may be empty even on a row whose required columns are all filled. Code that
            ''' groups or looks up rows by it must deal with the empty ones itself, because reading
            ''' them throws.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SettleID() As String
                Get
                    Try 
                        Return CType(Me(Me.tablepLorvoVexSettTran.SettleIDColumn),String)
                    Catch e As Global.System.InvalidCastException
                        ' Passing e as the inner exception keeps the original cast failure and its
                        ' stack trace, so logging InnerException shows the conversion that
                        ' actually failed.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'SettleID' in table 'pLorvoVexSettTran' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepLorvoVexSettTran.SettleIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' SettleGroup and SettleID are separate optional columns, and one can be filled while
            ''' the other is empty. Each needs its own DBNull test before it is read.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SettleGroup() As String
                Get
                    Try 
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
                        Return CType(Me(Me.tablepLorvoVexSettTran.qVoucherIDColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qVoucherID' in table 'pLorvoVexSettTran' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepLorvoVexSettTran.qVoucherIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' MasterBuyID is plain text, and the setter accepts any string. Nothing in these
            ''' accessors checks that it matches another row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MasterBuyID() As String
                Get
                    Try 
                        Return CType(Me(Me.tablepLorvoVexSettTran.MasterBuyIDColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'MasterBuyID' in table 'pLorvoVexSettTran' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepLorvoVexSettTran.MasterBuyIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' qTranMethod is an optional Short, whereas ReversalFlag above is a required Short.
            ''' Only qTranMethod goes through the StrongTypingException path when its column is
            ''' empty.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qTranMethod() As Short
                Get
                    Try 
                        ' The column is read as a Short. A stored value outside the Short range,
                        ' or one of a type that cannot be converted, also ends in the
                        ' StrongTypingException below, even though its message speaks only of
                        ' DBNull.
                        Return CType(Me(Me.tablepLorvoVexSettTran.qTranMethodColumn),Short)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qTranMethod' in table 'pLorvoVexSettTran' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The setter accepts every Short value, so any check on which methods are
                    ' allowed has to happen before this assignment.
                    Me(Me.tablepLorvoVexSettTran.qTranMethodColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qCDSAcc() As String
                Get
                    Try 
                        Return CType(Me(Me.tablepLorvoVexSettTran.qCDSAccColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qCDSAcc' in table 'pLorvoVexSettTran' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepLorvoVexSettTran.qCDSAccColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The trade, value, pay and maturity dates are set independently. None of these
            ''' setters checks their order, so a value date earlier than the trade date, or a
            ''' maturity before payment, is stored as given. As with KeyInDate, assigning Nothing
            ''' stores Date.MinValue rather than leaving the column empty.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TradeDate() As Date
                Get
                    Try 
                        Return CType(Me(Me.tablepLorvoVexSettTran.TradeDateColumn),Date)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'TradeDate' in table 'pLorvoVexSettTran' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepLorvoVexSettTran.TradeDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' DateDiff(DateInterval.Day, TradeDate, ValueDate) gives the gap in days between the
            ''' two dates. The result can be negative because their order is never checked, and if
            ''' either column is empty its read throws before DateDiff runs.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ValueDate() As Date
                Get
                    Try 
                        Return CType(Me(Me.tablepLorvoVexSettTran.ValueDateColumn),Date)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'ValueDate' in table 'pLorvoVexSettTran' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepLorvoVexSettTran.ValueDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Assigning Nothing writes Date.MinValue, so a successful PayDate read may return a
            ''' real date or Date.MinValue, while an empty column throws. A caller that must tell
            ''' all three cases apart tests the column for DBNull first, then compares the value
            ''' with Date.MinValue.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PayDate() As Date
                Get
                    Try 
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
                        Return CType(Me(Me.tablepLorvoVexSettTran.MaturityDateColumn),Date)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'MaturityDate' in table 'pLorvoVexSettTran' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepLorvoVexSettTran.MaturityDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' qAssetAccType is optional free text. The setter accepts any string and keeps its
            ''' case, so a value compared against a fixed list must match it exactly.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qAssetAccType() As String
                Get
                    Try 
                        Return CType(Me(Me.tablepLorvoVexSettTran.qAssetAccTypeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qAssetAccType' in table 'pLorvoVexSettTran' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepLorvoVexSettTran.qAssetAccTypeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Prices, the yield and the exchange rate are Double, a binary floating-point type. A
            ''' decimal fraction such as 0.1 has no exact Double form. A price entered as 99.1 is
            ''' held as the nearest binary value, slightly off 99.1, and comparing two prices with =
            ''' can fail even when both were entered as the same figure.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TranPrice() As Double
                Get
                    Try 
                        ' The stored Double comes back bit for bit, so the small error from entry
                        ' is there on every read. Math.Round(TranPrice, 4) returns the Double
                        ' nearest to the entered figure, such as 99.1, when that figure had four
                        ' decimals or fewer.
                        Return CType(Me(Me.tablepLorvoVexSettTran.TranPriceColumn),Double)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'TranPrice' in table 'pLorvoVexSettTran' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepLorvoVexSettTran.TranPriceColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' fTranRefPrice is a separate column from TranPrice. Nothing here derives one from the
            ''' other or checks that they are close.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property fTranRefPrice() As Double
                Get
                    Try 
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
                        Return CType(Me(Me.tablepLorvoVexSettTran.WSPriceColumn),Double)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'WSPrice' in table 'pLorvoVexSettTran' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepLorvoVexSettTran.WSPriceColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Compare WSYTM values with a tolerance, for example Math.Abs(a - b) &lt; 0.000001.
            ''' After any arithmetic, two yields entered alike can differ in the last binary digit.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property WSYTM() As Double
                Get
                    Try 
                        Return CType(Me(Me.tablepLorvoVexSettTran.WSYTMColumn),Double)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'WSYTM' in table 'pLorvoVexSettTran' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepLorvoVexSettTran.WSYTMColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Unlike the required amounts above, this Decimal may be DBNull. Totals that include
            ''' it must skip or zero empty rows explicitly, because reading an empty one throws
            ''' instead of giving 0.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property WSProfit() As Decimal
                Get
                    ' Summing WSProfit over rows needs a DBNull test on each row. With values
                    ' 10.00D, empty and 5.50D, skipping the empty row gives 15.50D, while reading
                    ' all three throws on the second.
                    Try 
                        Return CType(Me(Me.tablepLorvoVexSettTran.WSProfitColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'WSProfit' in table 'pLorvoVexSettTran' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepLorvoVexSettTran.WSProfitColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' WSSettledValue and WSProfit are optional and read separately, so one may be filled
            ''' while the other is empty. A loop that reads both must test each column for DBNull on
            ''' its own.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property WSSettledValue() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablepLorvoVexSettTran.WSSettledValueColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'WSSettledValue' in table 'pLorvoVexSettTran' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepLorvoVexSettTran.WSSettledValueColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' SettCurrency is free text. Nothing in this property checks it against a list of
            ''' codes, and case is kept, so two spellings that differ only in case are stored as
            ''' different values.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SettCurrency() As String
                Get
                    Try 
                        Return CType(Me(Me.tablepLorvoVexSettTran.SettCurrencyColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'SettCurrency' in table 'pLorvoVexSettTran' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepLorvoVexSettTran.SettCurrencyColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' qBankAccNo is optional, while SettleBankAcc above is required. They are separate
            ''' columns, and nothing here keeps them equal or fills one from the other.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qBankAccNo() As String
                Get
                    Try 
                        Return CType(Me(Me.tablepLorvoVexSettTran.qBankAccNoColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qBankAccNo' in table 'pLorvoVexSettTran' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepLorvoVexSettTran.qBankAccNoColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' PaymentEntity is optional text read through the same Try. Like the other strings, it
            ''' keeps whatever case and spacing the caller assigned.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PaymentEntity() As String
                Get
                    Try 
                        Return CType(Me(Me.tablepLorvoVexSettTran.PaymentEntityColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'PaymentEntity' in table 'pLorvoVexSettTran' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepLorvoVexSettTran.PaymentEntityColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Code that joins these rows to other data by qStockCode must skip or handle the rows
            ''' where it is empty, because reading it on those rows throws.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qStockCode() As String
                Get
                    Try 
                        Return CType(Me(Me.tablepLorvoVexSettTran.qStockCodeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qStockCode' in table 'pLorvoVexSettTran' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepLorvoVexSettTran.qStockCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The message literal names ContractNote and pLorvoVexSettTran as fixed text. It is
            ''' not built from the column object, so it stays the same even if the column is
            ''' renamed.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ContractNote() As String
                Get
                    Try 
                        Return CType(Me(Me.tablepLorvoVexSettTran.ContractNoteColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'ContractNote' in table 'pLorvoVexSettTran' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepLorvoVexSettTran.ContractNoteColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' In Visual Basic, a Decimal multiplied by a Double gives a Double. For example,
            ''' SettleAmt 1000.10D * ExchgRateSF 1.5 gives a Double near 1500.15, not an exact
            ''' Decimal. Assigning that product to a Decimal property converts it back implicitly
            ''' and keeps any binary rounding already introduced.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ExchgRateSF() As Double
                Get
                    Try 
                        ' Nothing limits the rate to positive values, and a stored 0 reads back as
                        ' 0. In Visual Basic, Decimal divided by Double is computed in Double, so
                        ' 100D / ExchgRateSF then gives Infinity instead of raising an exception.
                        Return CType(Me(Me.tablepLorvoVexSettTran.ExchgRateSFColumn),Double)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'ExchgRateSF' in table 'pLorvoVexSettTran' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Converting the rate with CDec before multiplying keeps the calculation in
                    ' Decimal. For example, 1000.10D * CDec(1.5) gives exactly 1500.150D, because
                    ' 1.5 is exact in binary.
                    Me(Me.tablepLorvoVexSettTran.ExchgRateSFColumn) = value
                End Set
            End Property
            
        End Class
        
    End Class
    
End Namespace
