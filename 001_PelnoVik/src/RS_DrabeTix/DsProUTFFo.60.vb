Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Namespace RS_DrabeTix
Partial Public Class DsProUTFFo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class spUTFMatchingProcessRetailRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Friend access keeps code outside this assembly from building a row directly, so a row
        ''' has to come from its owning table, which supplies the DataRowBuilder.
        ''' DebuggerNonUserCode on this and on every member below makes the debugger step over them
        ''' when Just My Code is on, so breakpoints placed inside these accessors are skipped by
        ''' default.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' The base constructor must run first, because Me.Table is only attached to the row
            ' once the DataRowBuilder has been applied.
            MyBase.New(rb)
            ' The typed table is cast and cached once, so each property can reach its column
            ' objects without casting again. This relies on the row builder belonging to a
            ' spUTFMatchingProcessRetailDataTable. A row built for any other table makes this cast
            ' throw, and the row is never usable.
            Me.tablespUTFMatchingProcessRetail = CType(Me.Table,spUTFMatchingProcessRetailDataTable)
        End Sub
        
        ''' <summary>
        ''' Every accessor in this row indexes by the DataColumn object cached in the constructor,
        ''' not by column name, so no name lookup is made on each read or write. The getter reads
        ''' the row's Default version: inside BeginEdit it returns the proposed, uncommitted value,
        ''' otherwise the current one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qUTFTrnID() As String
            Get
                ' This getter has no Try block. If the column holds DBNull, callers get a bare
                ' InvalidCastException rather than a StrongTypingException. This row offers no
                ' Is/Set null helper for this column.
                Return CType(Me(Me.tablespUTFMatchingProcessRetail.qUTFTrnIDColumn),String)
            End Get
            Set
                ' Writes go through the DataRow indexer. The table's column type and constraints
                ' are enforced there, and the row's change state is updated.
                Me(Me.tablespUTFMatchingProcessRetail.qUTFTrnIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' qFundCode is one of the columns in this row that has IsqFundCodeNull and
        ''' SetqFundCodeNull helpers further down. The safe read is to call IsqFundCodeNull first
        ''' and only then this getter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                ' Catching an exception is far slower than calling IsNull. A loop over many rows
                ' that relies on this catch path to find missing values pays that cost once for
                ' each null.
                Try 
                    ' A DBNull in the column cannot convert to String, so the cast raises
                    ' InvalidCastException. Callers should test IsqFundCodeNull before reading,
                    ' rather than relying on the exception below.
                    Return CType(Me(Me.tablespUTFMatchingProcessRetail.qFundCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The cast failure is rewrapped as StrongTypingException, keeping the original
                    ' as the inner exception. Only InvalidCastException is caught here. Anything
                    ' else the row raises, such as reading a deleted row, passes through
                    ' unchanged.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qFundCode' in table 'spUTFMatchingProcessRetail' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                ' The indexer setter raises the table's ColumnChanging and ColumnChanged events,
                ' so a handler can see or reject the value. If the column has a MaxLength, a
                ' longer string is rejected with ArgumentException instead of being cut short.
                Me(Me.tablespUTFMatchingProcessRetail.qFundCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Date is System.DateTime, so the time of day is stored with the day. A trade date of
        ''' 10:30 on some day does not equal midnight of that same day, so compare the .Date parts
        ''' when only the calendar day matters.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TradeDate() As Date
            Get
                ' The column is read before any cast, so an error from the row itself, such as a
                ' deleted row, is raised here and skips the Catch below.
                Try 
                    ' DBNull cannot convert to Date. An empty trade date therefore surfaces as
                    ' StrongTypingException, never as Date.MinValue. Check IsTradeDateNull first.
                    Return CType(Me(Me.tablespUTFMatchingProcessRetail.TradeDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    ' The two literals joined by & form one constant message. The original
                    ' InvalidCastException goes in as the inner exception, so the real cause is
                    ' still there in a stack trace.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TradeDate' in table 'spUTFMatchingProcessRetail' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                ' The setter takes a Date, so it cannot store DBNull. Use SetTradeDateNull to
                ' clear the column instead.
                Me(Me.tablespUTFMatchingProcessRetail.TradeDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ValueDate follows the same Date rules as TradeDate. Nothing in these accessors relates
        ''' the trade, value and settle dates to one another, so no order between them is enforced
        ''' here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValueDate() As Date
            Get
                ' Only InvalidCastException is turned into StrongTypingException. Any other
                ' conversion failure would reach the caller as it stands.
                Try 
                    ' The same rule applies: test IsValueDateNull before reading, or a DBNull
                    ' value date throws StrongTypingException.
                    Return CType(Me(Me.tablespUTFMatchingProcessRetail.ValueDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ValueDate' in table 'spUTFMatchingProcessRetail' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                ' Assigning Nothing to a Date in Visual Basic gives Date.MinValue. Passing Nothing
                ' to this setter therefore stores a real date at midnight of year one, and
                ' IsValueDateNull still returns False; use SetValueDateNull to mark the date as
                ' missing.
                Me(Me.tablespUTFMatchingProcessRetail.ValueDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' SettleDate has the same null handling as the other two dates, through IsSettleDateNull
        ''' and SetSettleDateNull below.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettleDate() As Date
            Get
                Try 
                    ' The same rule applies: test IsSettleDateNull before reading, or a DBNull
                    ' settle date throws StrongTypingException.
                    Return CType(Me(Me.tablespUTFMatchingProcessRetail.SettleDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SettleDate' in table 'spUTFMatchingProcessRetail' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                ' A write to a row that belongs to the table and is Unchanged moves its RowState
                ' to Modified. AcceptChanges or RejectChanges is needed to bring the row back to
                ' Unchanged.
                Me(Me.tablespUTFMatchingProcessRetail.SettleDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' qCPCode throws StrongTypingException on DBNull like the other String columns, so callers
        ''' test the column with IsNull before they read it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCPCode() As String
            Get
                Try 
                    ' This column has no IsqCPCodeNull helper on this row. To avoid the
                    ' StrongTypingException, check Me.IsNull(qCPCodeColumn) through the table
                    ' before reading.
                    Return CType(Me(Me.tablespUTFMatchingProcessRetail.qCPCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qCPCode' in table 'spUTFMatchingProcessRetail' is DBNull.", e)
                End Try
            End Get
            Set
                ' A column marked ReadOnly rejects this write with ReadOnlyException. A column
                ' that disallows DBNull only matters when DBNull is written, and a String value
                ' passed here is not DBNull.
                Me(Me.tablespUTFMatchingProcessRetail.qCPCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CType from Object to String in Visual Basic turns numbers and dates into text rather
        ''' than failing. DBNull is the value that lands in the Catch below; a column holding
        ''' another type would come back as its text.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qAgentCode() As String
            Get
                Try 
                    ' A zero-length string is a stored value and comes back as an empty string,
                    ' not through the exception path. Code that treats blank and missing alike
                    ' must check both cases.
                    Return CType(Me(Me.tablespUTFMatchingProcessRetail.qAgentCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qAgentCode' in table 'spUTFMatchingProcessRetail' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                ' The value is boxed and handed to the indexer. If the column's DataType is not
                ' String, the indexer converts the value to that type or throws ArgumentException.
                Me(Me.tablespUTFMatchingProcessRetail.qAgentCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' qTrnCode is returned as the stored String reference. Strings cannot be changed, so a
        ''' caller holding the result cannot alter the row through it; only this setter can.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qTrnCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablespUTFMatchingProcessRetail.qTrnCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qTrnCode' in table 'spUTFMatchingProcessRetail' is DBNull.", e)
                End Try
            End Get
            Set
                ' An assignment made between BeginEdit and EndEdit stays proposed. CancelEdit
                ' drops it, and the row's events fire with the proposed value when EndEdit commits
                ' it.
                Me(Me.tablespUTFMatchingProcessRetail.qTrnCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' qStockCode follows the same read and write rules as the other String columns: DBNull
        ''' raises StrongTypingException, and an empty string is returned as it is.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablespUTFMatchingProcessRetail.qStockCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qStockCode' in table 'spUTFMatchingProcessRetail' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                ' Nothing here trims or changes the case of the code before it is stored. A lookup
                ' that compares it with other codes has to allow for spaces and letter case
                ' itself.
                Me(Me.tablespUTFMatchingProcessRetail.qStockCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal holds 28 to 29 significant digits exactly. A unit count such as 1234.5678 is
        ''' stored and read back with no binary rounding, unlike the Double columns in this row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TranUnit() As Decimal
            Get
                Try 
                    ' Decimal columns have no null helpers on this row. A DBNull amount is
                    ' reported as StrongTypingException, not as zero, so code that totals rows
                    ' must test IsNull on the column first.
                    Return CType(Me(Me.tablespUTFMatchingProcessRetail.TranUnitColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TranUnit' in table 'spUTFMatchingProcessRetail' is DBNull.", e)
                End Try
            End Get
            Set
                ' If the column's DataType is Decimal, the boxed value is stored unchanged. A
                ' different column type makes the indexer convert the value, and it throws
                ' ArgumentException when the value cannot be converted.
                Me(Me.tablespUTFMatchingProcessRetail.TranUnitColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal arithmetic on amounts such as GrossProceed throws OverflowException past about
        ''' 7.9E+28, where Double would become Infinity without any error.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GrossProceed() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespUTFMatchingProcessRetail.GrossProceedColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GrossProceed' in table 'spUTFMatchingProcessRetail' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                ' Writing an amount does not update the other amount columns. Each Decimal in this
                ' row is stored on its own terms.
                Me(Me.tablespUTFMatchingProcessRetail.GrossProceedColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' These accessors compute nothing: NetProceed is not derived from GrossProceed or from any
        ''' charge column. Whatever fills the row is what keeps these figures consistent.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NetProceed() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespUTFMatchingProcessRetail.NetProceedColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NetProceed' in table 'spUTFMatchingProcessRetail' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablespUTFMatchingProcessRetail.NetProceedColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' NetInvAmt is read and written like the other Decimal amounts, with DBNull raising
        ''' StrongTypingException on read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NetInvAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespUTFMatchingProcessRetail.NetInvAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NetInvAmt' in table 'spUTFMatchingProcessRetail' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablespUTFMatchingProcessRetail.NetInvAmtColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Double division by zero yields Infinity or NaN with no exception, while Decimal division
        ''' by zero throws DivideByZeroException. A zero rate used as a divisor therefore fails
        ''' silently on the Double side.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UpfrontRate() As Double
            Get
                Try 
                    ' Rates and prices come back as Double while amounts are Decimal. With Option
                    ' Strict Off, mixing them in arithmetic converts silently. Double cannot hold
                    ' most decimal fractions exactly; 0.1, for example, is stored as an
                    ' approximation.
                    Return CType(Me(Me.tablespUTFMatchingProcessRetail.UpfrontRateColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UpfrontRate' in table 'spUTFMatchingProcessRetail' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                ' Under Option Strict Off a Decimal passed here converts to the nearest Double
                ' without a cast. CDec on the value read back keeps at most 15 significant digits,
                ' so 0.015D comes back out as 0.015.
                Me(Me.tablespUTFMatchingProcessRetail.UpfrontRateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Multiplying a Double rate by a Decimal amount gives a Double in Visual Basic. Under
        ''' Option Strict Off, storing that result into this Decimal property converts it back
        ''' without any warning.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UpfrontCharge() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespUTFMatchingProcessRetail.UpfrontChargeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UpfrontCharge' in table 'spUTFMatchingProcessRetail' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablespUTFMatchingProcessRetail.UpfrontChargeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' UpfrontRebate, like every Decimal in this row, accepts negative values. These accessors
        ''' do no range or sign check, so any limit has to come from column constraints or from
        ''' callers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UpfrontRebate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespUTFMatchingProcessRetail.UpfrontRebateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UpfrontRebate' in table 'spUTFMatchingProcessRetail' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablespUTFMatchingProcessRetail.UpfrontRebateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' BankCharges is read and written with the same DBNull rule as the other amounts. A total
        ''' of charges over rows stops at the first row that holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BankCharges() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespUTFMatchingProcessRetail.BankChargesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BankCharges' in table 'spUTFMatchingProcessRetail' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablespUTFMatchingProcessRetail.BankChargesColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' GSTAmount is stored as given. These accessors compute or check no tax, so its relation
        ''' to any other amount in this row is kept by other code.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespUTFMatchingProcessRetail.GSTAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GSTAmount' in table 'spUTFMatchingProcessRetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespUTFMatchingProcessRetail.GSTAmountColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CpgUpFrAmt follows the Decimal pattern of this row: it is stored exactly, throws
        ''' StrongTypingException on DBNull, and is not linked to the other amounts.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CpgUpFrAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespUTFMatchingProcessRetail.CpgUpFrAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CpgUpFrAmt' in table 'spUTFMatchingProcessRetail' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablespUTFMatchingProcessRetail.CpgUpFrAmtColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' BaseCommAmt and BaseCommRate are kept as separate columns. Nothing here recomputes the
        ''' amount when the rate changes, or the rate when the amount changes.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BaseCommAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespUTFMatchingProcessRetail.BaseCommAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BaseCommAmt' in table 'spUTFMatchingProcessRetail' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablespUTFMatchingProcessRetail.BaseCommAmtColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' BaseCommRate is a Double, so a product with a Decimal amount comes back as a Double and
        ''' needs rounding before it is stored as currency.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BaseCommRate() As Double
            Get
                Try 
                    Return CType(Me(Me.tablespUTFMatchingProcessRetail.BaseCommRateColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BaseCommRate' in table 'spUTFMatchingProcessRetail' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespUTFMatchingProcessRetail.BaseCommRateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CommAdj is a plain Decimal with no sign rule in these accessors, so an adjustment can be
        ''' stored as positive or negative.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CommAdj() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespUTFMatchingProcessRetail.CommAdjColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CommAdj' in table 'spUTFMatchingProcessRetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespUTFMatchingProcessRetail.CommAdjColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CpgCommAmt is read and written like the other Decimal amounts, and no accessor here
        ''' derives it from a rate or another column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CpgCommAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespUTFMatchingProcessRetail.CpgCommAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CpgCommAmt' in table 'spUTFMatchingProcessRetail' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablespUTFMatchingProcessRetail.CpgCommAmtColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' As an example, a TranPrice of 1.1 times a TranUnit of 3D gives the Double
        ''' 3.3000000000000003. Converting first with CDec(TranPrice) * TranUnit gives exactly 3.3D.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TranPrice() As Double
            Get
                Try 
                    ' TranPrice is Double, so a product such as TranPrice * TranUnit gives a
                    ' binary floating result. Rounding to currency must be done explicitly, or
                    ' cents can drift.
                    Return CType(Me(Me.tablespUTFMatchingProcessRetail.TranPriceColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TranPrice' in table 'spUTFMatchingProcessRetail' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                ' Math.Round on a Decimal rounds half to even by default, so 2.345D to two places
                ' gives 2.34 and 2.355D gives 2.36. Pass MidpointRounding.AwayFromZero to get
                ' 2.35.
                Me(Me.tablespUTFMatchingProcessRetail.TranPriceColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' FundName is read with no Try around it, so a DBNull value reaches the caller as
        ''' InvalidCastException, not StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FundName() As String
            Get
                ' Like qUTFTrnID, this getter has no Try block. A DBNull here raises a bare
                ' InvalidCastException, and no IsFundNameNull check exists on this row.
                Return CType(Me(Me.tablespUTFMatchingProcessRetail.FundNameColumn),String)
            End Get
            Set
                ' Writes are stored as given. Nothing here keeps FundName in line with qFundCode,
                ' so a code and a name can disagree if they are set apart.
                Me(Me.tablespUTFMatchingProcessRetail.FundNameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' StockName behaves like FundName on read: a DBNull value raises InvalidCastException
        ''' directly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockName() As String
            Get
                ' Like qUTFTrnID, this getter has no Try block. A DBNull here raises a bare
                ' InvalidCastException, and no IsStockNameNull check exists on this row.
                Return CType(Me(Me.tablespUTFMatchingProcessRetail.StockNameColumn),String)
            End Get
            Set
                ' StockName and qStockCode are written independently. Changing one leaves the
                ' other as it was.
                Me(Me.tablespUTFMatchingProcessRetail.StockNameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ServiceFee is a Decimal amount handled like the others, with no default of zero when the
        ''' column is DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ServiceFee() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespUTFMatchingProcessRetail.ServiceFeeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ServiceFee' in table 'spUTFMatchingProcessRetail' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablespUTFMatchingProcessRetail.ServiceFeeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The getter does no range check on PRSSplit: any stored Integer is returned, including
        ''' zero and negative values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PRSSplit() As Integer
            Get
                Try 
                    ' Integer columns throw StrongTypingException on DBNull, the same as the
                    ' others. A null here does not read as 0.
                    Return CType(Me(Me.tablespUTFMatchingProcessRetail.PRSSplitColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    ' An OverflowException from the conversion would not be caught here, since
                    ' only InvalidCastException is turned into StrongTypingException.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PRSSplit' in table 'spUTFMatchingProcessRetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespUTFMatchingProcessRetail.PRSSplitColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' PRSOriUTFID is a String column with the standard rule: DBNull raises
        ''' StrongTypingException, and an empty string is returned as it is.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PRSOriUTFID() As String
            Get
                Try 
                    Return CType(Me(Me.tablespUTFMatchingProcessRetail.PRSOriUTFIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PRSOriUTFID' in table 'spUTFMatchingProcessRetail' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablespUTFMatchingProcessRetail.PRSOriUTFIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' PRSAccType is returned exactly as stored, with no mapping or check against a fixed set
        ''' of values in this row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PRSAccType() As String
            Get
                Try 
                    Return CType(Me(Me.tablespUTFMatchingProcessRetail.PRSAccTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PRSAccType' in table 'spUTFMatchingProcessRetail' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablespUTFMatchingProcessRetail.PRSAccTypeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' SettleCurrency is returned with no trimming or case change. Comparing it with another
        ''' code has to allow for letter case and spaces.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettleCurrency() As String
            Get
                Try 
                    Return CType(Me(Me.tablespUTFMatchingProcessRetail.SettleCurrencyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SettleCurrency' in table 'spUTFMatchingProcessRetail' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablespUTFMatchingProcessRetail.SettleCurrencyColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' If this value is passed as the digits argument of Math.Round on a Decimal, it must lie
        ''' between 0 and 28, or ArgumentOutOfRangeException is thrown.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnitRounding() As Integer
            Get
                Try 
                    ' UnitRounding is returned as stored. This row applies it to nothing, so any
                    ' rounding of TranUnit is up to the caller.
                    Return CType(Me(Me.tablespUTFMatchingProcessRetail.UnitRoundingColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UnitRounding' in table 'spUTFMatchingProcessRetail' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespUTFMatchingProcessRetail.UnitRoundingColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' qCampaignCode follows the String pattern: DBNull throws StrongTypingException on read,
        ''' and the setter stores the value as given.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCampaignCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablespUTFMatchingProcessRetail.qCampaignCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qCampaignCode' in table 'spUTFMatchingProcessRetail' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablespUTFMatchingProcessRetail.qCampaignCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DataRow.IsNull reads the same Default version as the getter. During an edit it therefore
        ''' checks the proposed value, which keeps this test in step with what qFundCode would
        ''' return.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqFundCodeNull() As Boolean
            ' True only when the stored value is DBNull. An empty string is a value, so it reports
            ' False.
            Return Me.IsNull(Me.tablespUTFMatchingProcessRetail.qFundCodeColumn)
        End Function
        
        ''' <summary>
        ''' If the column disallows DBNull, this write throws NoNullAllowedException. Like any
        ''' write, it also moves an Unchanged row to Modified and raises the column change events.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqFundCodeNull()
            ' Writing Convert.DBNull marks the column as missing, so IsqFundCodeNull returns True
            ' afterwards. The typed qFundCode getter then throws until a value is set again.
            Me(Me.tablespUTFMatchingProcessRetail.qFundCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' An Is/Set null pair such as this one is the supported way to handle a missing TradeDate.
        ''' Reading it inside a Try/Catch gives the same answer far more slowly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTradeDateNull() As Boolean
            ' Call this before TradeDate. It is the only way to read a missing date without an
            ' exception.
            Return Me.IsNull(Me.tablespUTFMatchingProcessRetail.TradeDateColumn)
        End Function
        
        ''' <summary>
        ''' After this call IsTradeDateNull returns True until a Date is assigned through the
        ''' TradeDate setter. A column that disallows DBNull rejects the call with
        ''' NoNullAllowedException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTradeDateNull()
            ' The Date-typed setter cannot express "no date", so this method is the only typed way
            ' to clear TradeDate.
            Me(Me.tablespUTFMatchingProcessRetail.TradeDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The check uses the same row version as the ValueDate getter, so a True result here means
        ''' the getter would throw at that same moment.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsValueDateNull() As Boolean
            ' Call this before ValueDate to avoid the StrongTypingException on a missing value.
            Return Me.IsNull(Me.tablespUTFMatchingProcessRetail.ValueDateColumn)
        End Function
        
        ''' <summary>
        ''' Clearing the date counts as a change to the row, so an Unchanged row moves to Modified
        ''' and the column change events fire.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetValueDateNull()
            ' The only typed way to clear ValueDate. Afterwards IsValueDateNull returns True and
            ' the ValueDate getter throws.
            Me(Me.tablespUTFMatchingProcessRetail.ValueDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' This returns False for Date.MinValue, since that is a stored date and not DBNull. Only a
        ''' real DBNull makes it True.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSettleDateNull() As Boolean
            ' Call this before SettleDate to avoid the StrongTypingException on a missing value.
            Return Me.IsNull(Me.tablespUTFMatchingProcessRetail.SettleDateColumn)
        End Function
        
        ''' <summary>
        ''' A column that disallows DBNull rejects this call with NoNullAllowedException. Otherwise
        ''' the stored date is replaced by DBNull until the SettleDate setter writes a new value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSettleDateNull()
            ' The only typed way to clear SettleDate. Afterwards IsSettleDateNull returns True and
            ' the SettleDate getter throws.
            Me(Me.tablespUTFMatchingProcessRetail.SettleDateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
End Class
End Namespace
