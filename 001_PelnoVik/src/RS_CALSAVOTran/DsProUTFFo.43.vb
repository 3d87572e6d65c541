Option Strict Off
Option Explicit On

Imports System

Namespace RS_CALSAVOTran
    
    Partial Public Class DsProUTFFo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class spUTFMatchingProcessRetailRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Gives typed access to the cells of one row of the spUTFMatchingProcessRetail table
            ''' in the DsProUTFFo data set. Every property reads or writes its cell through the
            ''' DataRow indexer, using a column object taken from the
            ''' tablespUTFMatchingProcessRetail field, so all members share that table reference and
            ''' the row's own storage. Getters convert the stored object with CType. Most of them
            ''' wrap a resulting InvalidCastException in StrongTypingException, while FundName and
            ''' StockName let it escape. For qFundCode, TradeDate, ValueDate, SettleDate and
            ''' qCPCode, an Is...Null function and a Set...Null sub go with the property, and the
            ''' safe order is to test the Is...Null function before calling the getter.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qFundCode() As String
                Get
                    ' All guarded getters follow the same pattern. The cell is read as Object and
                    ' converted with CType. A DBNull cell cannot convert to String, Date, Decimal,
                    ' Double or Integer, so it raises InvalidCastException, which is rethrown
                    ' below as StrongTypingException.
                    Try 
                        ' With Option Strict Off, CType goes through the Visual Basic runtime
                        ' conversions, so a non-String value in this cell comes back as its text
                        ' instead of failing. On a deleted row the indexer raises
                        ' DeletedRowInaccessibleException, which is not caught here and reaches
                        ' the caller unchanged.
                        Return CType(Me(Me.tablespUTFMatchingProcessRetail.qFundCodeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        ' Every InvalidCastException gets this DBNull wording, including one
                        ' caused by a non-null stored value that CType cannot convert. The
                        ' original exception is kept as InnerException, so inspect that to tell
                        ' the two cases apart.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qFundCode' in table 'spUTFMatchingProcessRetail' is DBN"& _ 
                                "ull.", e)
                    End Try
                End Get
                Set
                    ' Writing through the indexer checks the value against the column's type and
                    ' constraints, so it may throw here. On an Unchanged row it also sets RowState
                    ' to Modified, which later update or merge logic treats as a pending change.
                    Me(Me.tablespUTFMatchingProcessRetail.qFundCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Returns the trade date as a Date. If the cell holds text instead of a date, the
            ''' Option Strict Off conversion parses it using the current culture's date rules. The
            ''' same text can then give different dates, or a cast failure, on machines with
            ''' different regional settings.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TradeDate() As Date
                Get
                    Try 
                        ' Date is a value type, so this getter can never return Nothing for a
                        ' missing trade date. Call IsTradeDateNull first or be ready to catch
                        ' StrongTypingException.
                        Return CType(Me(Me.tablespUTFMatchingProcessRetail.TradeDateColumn),Date)
                    Catch e As Global.System.InvalidCastException
                        ' The message is built from two literals joined with & across a line
                        ' continuation. They form a single message, and the split inside the word
                        ' DBNull does not change the text.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'TradeDate' in table 'spUTFMatchingProcessRetail' is DB"& _ 
                                "Null.", e)
                    End Try
                End Get
                Set
                    ' Because value is a Date, this setter cannot store a missing date. Use
                    ' SetTradeDateNull to clear the column.
                    Me(Me.tablespUTFMatchingProcessRetail.TradeDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ValueDate is stored separately from TradeDate and SettleDate. Nothing in this row
            ''' compares the three dates, so this setter accepts a value date earlier than the trade
            ''' date without complaint.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ValueDate() As Date
                Get
                    Try 
                        ' The same rule as TradeDate applies: test IsValueDateNull before reading,
                        ' because a missing value date throws instead of returning a default.
                        Return CType(Me(Me.tablespUTFMatchingProcessRetail.ValueDateColumn),Date)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'ValueDate' in table 'spUTFMatchingProcessRetail' is DB"& _ 
                                "Null.", e)
                    End Try
                End Get
                Set
                    ' A missing value date cannot be written through this setter. SetValueDateNull
                    ' clears it.
                    Me(Me.tablespUTFMatchingProcessRetail.ValueDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' CType on a boxed Date keeps its stored time of day. Comparing this value with
            ''' another Date read here therefore compares full timestamps, unless the caller takes
            ''' the Date part of each first.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SettleDate() As Date
                Get
                    Try 
                        ' Test IsSettleDateNull before reading. A missing settlement date throws
                        ' StrongTypingException and never comes back as Date.MinValue.
                        Return CType(Me(Me.tablespUTFMatchingProcessRetail.SettleDateColumn),Date)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'SettleDate' in table 'spUTFMatchingProcessRetail' is DB"& _ 
                                "Null.", e)
                    End Try
                End Get
                Set
                    ' A missing settlement date cannot be written through this setter.
                    ' SetSettleDateNull clears it.
                    Me(Me.tablespUTFMatchingProcessRetail.SettleDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Returns the qCPCode text as stored, with no trimming or change of case. Under the
            ''' default binary string comparison, a code compared against it must match exactly,
            ''' including any trailing spaces the cell holds.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qCPCode() As String
                Get
                    Try 
                        ' IsqCPCodeNull lets callers detect a missing value here without catching
                        ' the exception.
                        Return CType(Me(Me.tablespUTFMatchingProcessRetail.qCPCodeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qCPCode' in table 'spUTFMatchingProcessRetail' is DBNu"& _ 
                                "ll.", e)
                    End Try
                End Get
                Set
                    ' Like the other setters, this write raises the table's ColumnChanging and
                    ' ColumnChanged events. Handlers attached to the table run during this
                    ' assignment and can reject the value by throwing.
                    Me(Me.tablespUTFMatchingProcessRetail.qCPCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Callers can test this cell in advance with the row's IsNull method and
            ''' qAgentCodeColumn, which is the same call the Is...Null functions below make, instead
            ''' of catching StrongTypingException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qAgentCode() As String
                Get
                    Try 
                        ' The indexer returns the row's default version of the cell. That is the
                        ' proposed value during a BeginEdit and the current value otherwise, so
                        ' the value loaded at first is not returned once it has been changed.
                        Return CType(Me(Me.tablespUTFMatchingProcessRetail.qAgentCodeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qAgentCode' in table 'spUTFMatchingProcessRetail' is DB"& _ 
                                "Null.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablespUTFMatchingProcessRetail.qAgentCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The transaction code is only stored and returned. Any branching on it is done by the
            ''' caller comparing this text.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qTrnCode() As String
                Get
                    Try 
                        Return CType(Me(Me.tablespUTFMatchingProcessRetail.qTrnCodeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qTrnCode' in table 'spUTFMatchingProcessRetail' is DBN"& _ 
                                "ull.", e)
                    End Try
                End Get
                Set
                    ' If the column sets a MaxLength, the indexer rejects a longer string with an
                    ' ArgumentException. This setter makes no length check of its own.
                    Me(Me.tablespUTFMatchingProcessRetail.qTrnCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' qStockCode and StockName are separate cells. Setting one leaves the other unchanged.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qStockCode() As String
                Get
                    Try 
                        Return CType(Me(Me.tablespUTFMatchingProcessRetail.qStockCodeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qStockCode' in table 'spUTFMatchingProcessRetail' is DB"& _ 
                                "Null.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablespUTFMatchingProcessRetail.qStockCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Returns the transaction units as Decimal. If the cell holds a Double, CType converts
            ''' it keeping at most 15 significant digits, so a stored Double 0.1 becomes the Decimal
            ''' 0.1 rather than its full binary expansion.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TranUnit() As Decimal
                Get
                    Try 
                        ' Units are held as Decimal, so fractional units keep their exact decimal
                        ' digits. Nothing in this row rounds them; UnitRounding is only stored
                        ' alongside.
                        Return CType(Me(Me.tablespUTFMatchingProcessRetail.TranUnitColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'TranUnit' in table 'spUTFMatchingProcessRetail' is DBNu"& _ 
                                "ll.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablespUTFMatchingProcessRetail.TranUnitColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' GrossProceed, NetProceed and the charge amounts below are independent cells. Writing
            ''' any one of them recomputes none of the others, so after a change the caller has to
            ''' update any related totals itself.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property GrossProceed() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablespUTFMatchingProcessRetail.GrossProceedColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'GrossProceed' in table 'spUTFMatchingProcessRetail' is D"& _ 
                                "BNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablespUTFMatchingProcessRetail.GrossProceedColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal keeps up to 28 or 29 significant digits, so sums of these amounts stay
            ''' exact. For example, 0.10 plus 0.20 read through two Decimal getters gives exactly
            ''' 0.30.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property NetProceed() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablespUTFMatchingProcessRetail.NetProceedColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'NetProceed' in table 'spUTFMatchingProcessRetail' is DBN"& _ 
                                "ull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablespUTFMatchingProcessRetail.NetProceedColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal keeps the scale it was stored with. A NetInvAmt of 100.50 returns 100.50,
            ''' and its ToString shows two places unless a format is given.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property NetInvAmt() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablespUTFMatchingProcessRetail.NetInvAmtColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'NetInvAmt' in table 'spUTFMatchingProcessRetail' is DBNu"& _ 
                                "ll.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablespUTFMatchingProcessRetail.NetInvAmtColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' UpfrontRate is not linked to UpfrontCharge anywhere in this row. Reading the rate
            ''' and applying it to an amount is done by the caller, subject to the Double note
            ''' inside this getter.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UpfrontRate() As Double
                Get
                    Try 
                        ' Rates and the price are Double while amounts are Decimal. In Visual
                        ' Basic, Decimal multiplied by Double yields Double, so a rate times an
                        ' amount loses Decimal exactness unless the rate is converted with CDec
                        ' first.
                        Return CType(Me(Me.tablespUTFMatchingProcessRetail.UpfrontRateColumn),Double)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'UpfrontRate' in table 'spUTFMatchingProcessRetail' is DB"& _ 
                                "Null.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablespUTFMatchingProcessRetail.UpfrontRateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The row stores whatever charge it is given and does not check it against
            ''' UpfrontRate. For example, 1000.00 at a rate of 0.05 gives exactly 50.00 only if the
            ''' caller computes 1000D * CDec(0.05).
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UpfrontCharge() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablespUTFMatchingProcessRetail.UpfrontChargeColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'UpfrontCharge' in table 'spUTFMatchingProcessRetail' is "& _ 
                                "DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablespUTFMatchingProcessRetail.UpfrontChargeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' UpfrontRebate is a separate Decimal amount, and the row does not subtract it from
            ''' UpfrontCharge. A net upfront figure, such as 50.00 less a rebate of 10.00 giving
            ''' 40.00, is computed by the caller.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UpfrontRebate() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablespUTFMatchingProcessRetail.UpfrontRebateColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'UpfrontRebate' in table 'spUTFMatchingProcessRetail' is "& _ 
                                "DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablespUTFMatchingProcessRetail.UpfrontRebateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' A missing BankCharges value throws instead of reading as zero. Summing charges
            ''' across rows therefore needs an IsNull test for each cell if zero is the intended
            ''' default.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BankCharges() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablespUTFMatchingProcessRetail.BankChargesColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'BankCharges' in table 'spUTFMatchingProcessRetail' is DB"& _ 
                                "Null.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablespUTFMatchingProcessRetail.BankChargesColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' GSTAmount is stored as given. The row neither derives it from another amount nor
            ''' rounds it, so any tax rounding happens in the code that writes this cell.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property GSTAmount() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablespUTFMatchingProcessRetail.GSTAmountColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'GSTAmount' in table 'spUTFMatchingProcessRetail' is DBN"& _ 
                                "ull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablespUTFMatchingProcessRetail.GSTAmountColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' CpgUpFrAmt is a Decimal cell on the same pattern as UpfrontCharge, with no link to
            ''' it in this row. Changing one leaves the other untouched.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CpgUpFrAmt() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablespUTFMatchingProcessRetail.CpgUpFrAmtColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'CpgUpFrAmt' in table 'spUTFMatchingProcessRetail' is DBN"& _ 
                                "ull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablespUTFMatchingProcessRetail.CpgUpFrAmtColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' BaseCommAmt, CommAdj and CpgCommAmt are three independent cells, and the row does
            ''' not add CommAdj to BaseCommAmt. A total such as 20.00 plus an adjustment of -5.00,
            ''' giving 15.00, is computed outside this class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BaseCommAmt() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablespUTFMatchingProcessRetail.BaseCommAmtColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'BaseCommAmt' in table 'spUTFMatchingProcessRetail' is DB"& _ 
                                "Null.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablespUTFMatchingProcessRetail.BaseCommAmtColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BaseCommRate() As Double
                Get
                    Try 
                        ' Like UpfrontRate, this rate is Double. Apply it to BaseCommAmt or any
                        ' other Decimal amount only after CDec, or the commission is computed in
                        ' binary floating point.
                        Return CType(Me(Me.tablespUTFMatchingProcessRetail.BaseCommRateColumn),Double)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'BaseCommRate' in table 'spUTFMatchingProcessRetail' is D"& _ 
                                "BNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablespUTFMatchingProcessRetail.BaseCommRateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The getter returns the sign exactly as stored. Nothing here limits the range of
            ''' CommAdj, so a negative adjustment passes through unchanged.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CommAdj() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablespUTFMatchingProcessRetail.CommAdjColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'CommAdj' in table 'spUTFMatchingProcessRetail' is DBNu"& _ 
                                "ll.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablespUTFMatchingProcessRetail.CommAdjColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' A missing value throws a StrongTypingException that names CpgCommAmt. This
            ''' identifies which cell was empty when many rows are processed in a loop.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CpgCommAmt() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablespUTFMatchingProcessRetail.CpgCommAmtColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'CpgCommAmt' in table 'spUTFMatchingProcessRetail' is DBN"& _ 
                                "ull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablespUTFMatchingProcessRetail.CpgCommAmtColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TranPrice() As Double
                Get
                    Try 
                        ' TranPrice is Double, so TranUnit * TranPrice is computed in Double. For
                        ' example, 3 units at 0.1 gives 0.30000000000000004 rather than 0.3.
                        ' Writing TranUnit * CDec(TranPrice) keeps the product in Decimal and
                        ' gives 0.3.
                        Return CType(Me(Me.tablespUTFMatchingProcessRetail.TranPriceColumn),Double)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'TranPrice' in table 'spUTFMatchingProcessRetail' is DBN"& _ 
                                "ull.", e)
                    End Try
                End Get
                Set
                    ' Assigning a Decimal to this Double property converts it on the way in and
                    ' drops digits beyond what Double holds. For example, 1.2345678901234567890D
                    ' arrives as about 1.2345678901234568.
                    Me(Me.tablespUTFMatchingProcessRetail.TranPriceColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' FundName is read with no fallback. To avoid the InvalidCastException noted inside,
            ''' test the row's IsNull with FundNameColumn before reading a row that might lack a
            ''' name.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FundName() As String
                Get
                    ' This getter has no Try. A DBNull FundName surfaces as a plain
                    ' InvalidCastException from CType, not a StrongTypingException, so a handler
                    ' that catches only StrongTypingException will not see it.
                    Return CType(Me(Me.tablespUTFMatchingProcessRetail.FundNameColumn),String)
                End Get
                Set
                    ' Assigning a value here is subject to the column's constraints, just as in
                    ' the guarded setters above.
                    Me(Me.tablespUTFMatchingProcessRetail.FundNameColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property StockName() As String
                Get
                    ' As with FundName, there is no Try. A DBNull StockName reaches the caller as
                    ' InvalidCastException, not StrongTypingException.
                    Return CType(Me(Me.tablespUTFMatchingProcessRetail.StockNameColumn),String)
                End Get
                Set
                    Me(Me.tablespUTFMatchingProcessRetail.StockNameColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ServiceFee is separate from BankCharges and the upfront amounts. No total in this
            ''' row includes it automatically.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ServiceFee() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablespUTFMatchingProcessRetail.ServiceFeeColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'ServiceFee' in table 'spUTFMatchingProcessRetail' is DBN"& _ 
                                "ull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablespUTFMatchingProcessRetail.ServiceFeeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Here is an example of the rounding described inside: a stored 2.5 returns 2 and 3.5
            ''' returns 4. A value above Integer.MaxValue, 2147483647, raises OverflowException,
            ''' which this Catch does not handle, so it reaches the caller unwrapped.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PRSSplit() As Integer
                Get
                    Try 
                        ' PRSSplit is read as Integer through CType. If the stored value is a
                        ' fractional number, the Visual Basic conversion rounds it to even instead
                        ' of raising an error.
                        Return CType(Me(Me.tablespUTFMatchingProcessRetail.PRSSplitColumn),Integer)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'PRSSplit' in table 'spUTFMatchingProcessRetail' is DBNu"& _ 
                                "ll.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablespUTFMatchingProcessRetail.PRSSplitColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' PRSOriUTFID is returned as text without parsing, so matching it against another
            ''' row's key is a string comparison. Under the default binary comparison, leading zeros
            ''' and spaces are significant.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PRSOriUTFID() As String
                Get
                    Try 
                        Return CType(Me(Me.tablespUTFMatchingProcessRetail.PRSOriUTFIDColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'PRSOriUTFID' in table 'spUTFMatchingProcessRetail' is DB"& _ 
                                "Null.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablespUTFMatchingProcessRetail.PRSOriUTFIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' This string cell uses the guarded pattern. The row does not check the value against
            ''' any list, so any text the column accepts can be stored.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PRSAccType() As String
                Get
                    Try 
                        Return CType(Me(Me.tablespUTFMatchingProcessRetail.PRSAccTypeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'PRSAccType' in table 'spUTFMatchingProcessRetail' is DB"& _ 
                                "Null.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablespUTFMatchingProcessRetail.PRSAccTypeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' SettleCurrency is plain text. The amounts in this row carry no currency of their
            ''' own, and nothing here converts them when this value changes.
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
            ''' Overflow works as it does for PRSSplit: a stored value beyond the Integer range
            ''' raises OverflowException, not StrongTypingException. A fractional stored value such
            ''' as 1.5 rounds to 2 under the same round-to-even rule.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UnitRounding() As Integer
                Get
                    Try 
                        ' UnitRounding is only read and written here as an Integer. Applying it to
                        ' TranUnit or the proceeds is left to the caller.
                        Return CType(Me(Me.tablespUTFMatchingProcessRetail.UnitRoundingColumn),Integer)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'UnitRounding' in table 'spUTFMatchingProcessRetail' is DB"& _ 
                                "Null.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablespUTFMatchingProcessRetail.UnitRoundingColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' An empty code and a missing code behave differently. Empty text returns "", while
            ''' DBNull throws StrongTypingException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qCampaignCode() As String
                Get
                    Try 
                        Return CType(Me(Me.tablespUTFMatchingProcessRetail.qCampaignCodeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qCampaignCode' in table 'spUTFMatchingProcessRetail' is "& _ 
                                "DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablespUTFMatchingProcessRetail.qCampaignCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' This test and a later getter call each read the cell separately. If another thread
            ''' writes the row between them, the getter can still throw, because DataRow does not
            ''' synchronize such access.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqFundCodeNull() As Boolean
                ' IsNull tests the cell's current value for DBNull only. A stored string of any
                ' length reports False. On a deleted row this call throws instead of returning a
                ' result.
                Return Me.IsNull(Me.tablespUTFMatchingProcessRetail.qFundCodeColumn)
            End Function
            
            ''' <summary>
            ''' The row keeps its original value until AcceptChanges is called. Calling
            ''' RejectChanges after this sub therefore restores the previous qFundCode.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqFundCodeNull()
                ' Convert.DBNull is DBNull.Value. After this assignment the qFundCode getter
                ' throws StrongTypingException until a value is written again. If the column
                ' disallows nulls, this assignment itself throws.
                Me(Me.tablespUTFMatchingProcessRetail.qFundCodeColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsTradeDateNull() As Boolean
                ' Check this before reading TradeDate. It is how a missing trade date can be
                ' detected without catching an exception.
                Return Me.IsNull(Me.tablespUTFMatchingProcessRetail.TradeDateColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetTradeDateNull()
                ' This is the way to clear TradeDate, because the typed setter only accepts a Date
                ' value. As with any write, it marks an Unchanged row as Modified.
                Me(Me.tablespUTFMatchingProcessRetail.TradeDateColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsValueDateNull() As Boolean
                ' Check this before reading ValueDate, for the same reason as IsTradeDateNull.
                Return Me.IsNull(Me.tablespUTFMatchingProcessRetail.ValueDateColumn)
            End Function
            
            ''' <summary>
            ''' Clears ValueDate by writing DBNull.Value. Afterwards IsValueDateNull returns True,
            ''' and the ValueDate getter throws until a Date is set again.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetValueDateNull()
                Me(Me.tablespUTFMatchingProcessRetail.ValueDateColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsSettleDateNull() As Boolean
                ' Check this before reading SettleDate. A True result means the getter would
                ' throw.
                Return Me.IsNull(Me.tablespUTFMatchingProcessRetail.SettleDateColumn)
            End Function
            
            ''' <summary>
            ''' Clearing TradeDate, ValueDate or SettleDate is independent. Each of these subs
            ''' leaves the other two dates untouched.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetSettleDateNull()
                Me(Me.tablespUTFMatchingProcessRetail.SettleDateColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqCPCodeNull() As Boolean
                ' A DBNull qCPCode reports True here. A stored string of any length reports False.
                Return Me.IsNull(Me.tablespUTFMatchingProcessRetail.qCPCodeColumn)
            End Function
            
            ''' <summary>
            ''' This differs from writing an empty string through qCPCode. It stores DBNull.Value,
            ''' so IsqCPCodeNull returns True afterwards, while an empty string leaves it returning
            ''' False.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqCPCodeNull()
                ' After this assignment the qCPCode getter throws StrongTypingException until a
                ' value is written again.
                Me(Me.tablespUTFMatchingProcessRetail.qCPCodeColumn) = Global.System.Convert.DBNull
            End Sub
            
        End Class
        
    End Class
    
End Namespace
