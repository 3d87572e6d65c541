' Exposes one row of the spUTFMatchingProcess table inside the DsProUTFFo typed DataSet as
' strongly typed properties, plus paired methods that test for and store DBNull. Every member
' reaches the row's storage through the DataRow indexer, keyed by a column object read from the
' shared tablespUTFMatchingProcess field, so typed properties and null methods for the same column
' act on one cell. Most getters convert the stored Object with CType and turn a failed cast into a
' StrongTypingException. Callers are therefore expected to call the matching IsXxxNull method
' before reading a nullable column, and to store a null with SetXxxNull. Option Strict Off lets
' CType and the setters perform conversions at run time rather than at compile time.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Namespace RS_DrabeTix
    
    Partial Public Class DsProUTFFo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class spUTFMatchingProcessRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Decimal view of the UpfrontCharge cell, paired with IsUpfrontChargeNull and
            ''' SetUpfrontChargeNull further down. The getter cannot return a missing value, so a
            ''' caller checks IsUpfrontChargeNull first and reads this property only when it returns
            ''' False. The two attributes mark the member as generator output and make the debugger
            ''' step over it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UpfrontCharge() As Decimal
                Get
                    Try 
                        ' Me(...) goes through DataRow's indexer with the column object itself, so
                        ' the lookup does not depend on the column's ordinal position. CType
                        ' succeeds for a stored Decimal. For a DBNull cell the runtime conversion
                        ' throws InvalidCastException, which the Catch below handles.
                        Return CType(Me(Me.tablespUTFMatchingProcess.UpfrontChargeColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        ' Rewraps the cast failure as StrongTypingException and keeps the original
                        ' as InnerException, so callers catch one data-specific exception type for
                        ' every wrapped column. Example: for a row whose UpfrontCharge cell is
                        ' DBNull, IsUpfrontChargeNull returns True and reading this property
                        ' throws here.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'UpfrontCharge' in table 'spUTFMatchingProcess' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Writing through the indexer lets DataRow convert the value to the column's
                    ' type, apply the column's constraints and raise ColumnChanging and
                    ' ColumnChanged. On an attached, unchanged row the RowState becomes Modified.
                    ' Assigning Nothing from VB stores 0D, because Nothing converts to zero for a
                    ' Decimal, so use SetUpfrontChargeNull to store a null.
                    Me(Me.tablespUTFMatchingProcess.UpfrontChargeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Same read and write pattern as UpfrontCharge, bound to the UpfrontRebate column. Its
            ''' null pair is IsUpfrontRebateNull and SetUpfrontRebateNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UpfrontRebate() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablespUTFMatchingProcess.UpfrontRebateColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        ' The message is split with & across two source lines only for line
                        ' length. The caller sees one continuous sentence.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'UpfrontRebate' in table 'spUTFMatchingProcess' is DBNul"& _ 
                                "l.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablespUTFMatchingProcess.UpfrontRebateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal accessor for BankCharges. Like the other Decimal amounts here, it keeps
            ''' exact decimal fractions, so adding 0.10 ten times gives exactly 1.00.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BankCharges() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablespUTFMatchingProcess.BankChargesColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        ' Reached when the cell cannot be cast to Decimal. A DBNull cell is the
                        ' case the message names.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'BankCharges' in table 'spUTFMatchingProcess' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Stores the Decimal boxed in the row. Reading it back returns the same value
                    ' until the cell is assigned again or the row's changes are rejected.
                    Me(Me.tablespUTFMatchingProcess.BankChargesColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' GSTAmount follows the same contract as the other amounts: read it only after
            ''' IsGSTAmountNull returns False, and clear it only through SetGSTAmountNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property GSTAmount() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablespUTFMatchingProcess.GSTAmountColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'GSTAmount' in table 'spUTFMatchingProcess' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablespUTFMatchingProcess.GSTAmountColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Accessor for the CpgUpFrAmt cell, identical in shape to UpfrontCharge and reached
            ''' through CpgUpFrAmtColumn.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CpgUpFrAmt() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablespUTFMatchingProcess.CpgUpFrAmtColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'CpgUpFrAmt' in table 'spUTFMatchingProcess' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablespUTFMatchingProcess.CpgUpFrAmtColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' BaseCommAmt accessor. Its null handling goes through IsBaseCommAmtNull and
            ''' SetBaseCommAmtNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BaseCommAmt() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablespUTFMatchingProcess.BaseCommAmtColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'BaseCommAmt' in table 'spUTFMatchingProcess' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablespUTFMatchingProcess.BaseCommAmtColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' BaseCommRate is typed Double, unlike the Decimal amounts beside it. In VB,
            ''' multiplying a Decimal by a Double yields a Double, so BaseCommAmt * BaseCommRate
            ''' comes back as Double. Convert explicitly if the result must stay Decimal.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BaseCommRate() As Double
                Get
                    Try 
                        ' CType to Double succeeds for a stored Double. A DBNull cell still raises
                        ' InvalidCastException, which the Catch rewraps.
                        Return CType(Me(Me.tablespUTFMatchingProcess.BaseCommRateColumn),Double)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'BaseCommRate' in table 'spUTFMatchingProcess' is DBNull"& _ 
                                ".", e)
                    End Try
                End Get
                Set
                    Me(Me.tablespUTFMatchingProcess.BaseCommRateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' CommAdj accessor, with the same DBNull-to-StrongTypingException contract as the
            ''' other Decimal columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CommAdj() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablespUTFMatchingProcess.CommAdjColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'CommAdj' in table 'spUTFMatchingProcess' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablespUTFMatchingProcess.CommAdjColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' CpgCommAmt accessor. Call IsCpgCommAmtNull before reading, because a DBNull cell
            ''' makes this getter throw.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CpgCommAmt() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablespUTFMatchingProcess.CpgCommAmtColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'CpgCommAmt' in table 'spUTFMatchingProcess' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablespUTFMatchingProcess.CpgCommAmtColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' TranPrice is another Double column. Its value is held as binary floating point, so
            ''' money arithmetic on it needs an explicit conversion or rounding step.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TranPrice() As Double
                Get
                    Try 
                        Return CType(Me(Me.tablespUTFMatchingProcess.TranPriceColumn),Double)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'TranPrice' in table 'spUTFMatchingProcess' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablespUTFMatchingProcess.TranPriceColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' FundName has no Try/Catch. A DBNull cell therefore surfaces as a plain
            ''' InvalidCastException from CType rather than as a StrongTypingException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FundName() As String
                Get
                    ' A direct cast with no wrapping, which works only while the cell holds a
                    ' string.
                    Return CType(Me(Me.tablespUTFMatchingProcess.FundNameColumn),String)
                End Get
                Set
                    ' The string is assigned through the indexer. Any MaxLength or other
                    ' constraint defined on the column is checked by DataRow at this point.
                    Me(Me.tablespUTFMatchingProcess.FundNameColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' StockName behaves like FundName: the cast is unwrapped, so read it only from rows
            ''' where the column is filled.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property StockName() As String
                Get
                    Return CType(Me(Me.tablespUTFMatchingProcess.StockNameColumn),String)
                End Get
                Set
                    Me(Me.tablespUTFMatchingProcess.StockNameColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ServiceFee accessor, with the same Decimal contract as the fee and charge columns
            ''' above.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ServiceFee() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablespUTFMatchingProcess.ServiceFeeColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'ServiceFee' in table 'spUTFMatchingProcess' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablespUTFMatchingProcess.ServiceFeeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' PRSSplit is an Integer column. CType unboxes a stored Integer, and DBNull is mapped
            ''' to StrongTypingException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PRSSplit() As Integer
                Get
                    Try 
                        Return CType(Me(Me.tablespUTFMatchingProcess.PRSSplitColumn),Integer)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'PRSSplit' in table 'spUTFMatchingProcess' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablespUTFMatchingProcess.PRSSplitColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' PRSOriUTFID is a String that, unlike FundName, wraps the cast failure, so a missing
            ''' value arrives as StrongTypingException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PRSOriUTFID() As String
                Get
                    Try 
                        Return CType(Me(Me.tablespUTFMatchingProcess.PRSOriUTFIDColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'PRSOriUTFID' in table 'spUTFMatchingProcess' is DBNull."& _ 
                                "", e)
                    End Try
                End Get
                Set
                    Me(Me.tablespUTFMatchingProcess.PRSOriUTFIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' PRSAccType accessor, read with the same wrapped String cast as PRSOriUTFID.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PRSAccType() As String
                Get
                    Try 
                        Return CType(Me(Me.tablespUTFMatchingProcess.PRSAccTypeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'PRSAccType' in table 'spUTFMatchingProcess' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablespUTFMatchingProcess.PRSAccTypeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' SettleCurrency accessor. This String column raises StrongTypingException on read
            ''' when the cell is DBNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SettleCurrency() As String
                Get
                    Try 
                        Return CType(Me(Me.tablespUTFMatchingProcess.SettleCurrencyColumn),String)
                    Catch e As Global.System.InvalidCastException
                        ' The message is split across two source lines only for length. The joined
                        ' text still ends with the word DBNull.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'SettleCurrency' in table 'spUTFMatchingProcess' is DBNu"& _ 
                                "ll.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablespUTFMatchingProcess.SettleCurrencyColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' UnitRounding accessor, typed Integer like PRSSplit and wrapped the same way.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UnitRounding() As Integer
                Get
                    Try 
                        Return CType(Me(Me.tablespUTFMatchingProcess.UnitRoundingColumn),Integer)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'UnitRounding' in table 'spUTFMatchingProcess' is DBNull"& _ 
                                ".", e)
                    End Try
                End Get
                Set
                    Me(Me.tablespUTFMatchingProcess.UnitRoundingColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' qCampaignCode accessor. The name is used exactly as the column defines it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qCampaignCode() As String
                Get
                    Try 
                        Return CType(Me(Me.tablespUTFMatchingProcess.qCampaignCodeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qCampaignCode' in table 'spUTFMatchingProcess' is DBNul"& _ 
                                "l.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablespUTFMatchingProcess.qCampaignCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Null test for qFundCode. DataRow.IsNull returns True when the cell holds DBNull,
            ''' which lets callers branch before any typed read.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqFundCodeNull() As Boolean
                Return Me.IsNull(Me.tablespUTFMatchingProcess.qFundCodeColumn)
            End Function
            
            ''' <summary>
            ''' Stores Convert.DBNull, the same object as DBNull.Value, to mark qFundCode as
            ''' missing. Afterwards IsqFundCodeNull returns True.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqFundCodeNull()
                Me(Me.tablespUTFMatchingProcess.qFundCodeColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' TradeDate null test. Check it before using the date in any calculation on the row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsTradeDateNull() As Boolean
                Return Me.IsNull(Me.tablespUTFMatchingProcess.TradeDateColumn)
            End Function
            
            ''' <summary>
            ''' Clears TradeDate by writing DBNull. DataRow tracks this change like any other
            ''' assignment through the indexer.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetTradeDateNull()
                Me(Me.tablespUTFMatchingProcess.TradeDateColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' ValueDate null test, reading the cell through ValueDateColumn.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsValueDateNull() As Boolean
                Return Me.IsNull(Me.tablespUTFMatchingProcess.ValueDateColumn)
            End Function
            
            ''' <summary>
            ''' Marks ValueDate as missing. A following IsValueDateNull call returns True until a
            ''' real date is written.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetValueDateNull()
                Me(Me.tablespUTFMatchingProcess.ValueDateColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' SettleDate null test. It returns True both for a cell never filled and for one
            ''' cleared with SetSettleDateNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsSettleDateNull() As Boolean
                Return Me.IsNull(Me.tablespUTFMatchingProcess.SettleDateColumn)
            End Function
            
            ''' <summary>
            ''' Writes DBNull into SettleDate. On an unchanged attached row this moves RowState to
            ''' Modified.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetSettleDateNull()
                Me(Me.tablespUTFMatchingProcess.SettleDateColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Null test for qCPCode. It only inspects the cell and never throws on DBNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqCPCodeNull() As Boolean
                Return Me.IsNull(Me.tablespUTFMatchingProcess.qCPCodeColumn)
            End Function
            
            ''' <summary>
            ''' Clears qCPCode by storing DBNull, the only value that makes IsqCPCodeNull return
            ''' True.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqCPCodeNull()
                Me(Me.tablespUTFMatchingProcess.qCPCodeColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Null test for qAgentCode, reading the same cell any typed accessor for that column
            ''' would use.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqAgentCodeNull() As Boolean
                Return Me.IsNull(Me.tablespUTFMatchingProcess.qAgentCodeColumn)
            End Function
            
            ''' <summary>
            ''' Stores DBNull in qAgentCode and raises the column-change events.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqAgentCodeNull()
                Me(Me.tablespUTFMatchingProcess.qAgentCodeColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Null test for qTrnCode.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqTrnCodeNull() As Boolean
                Return Me.IsNull(Me.tablespUTFMatchingProcess.qTrnCodeColumn)
            End Function
            
            ''' <summary>
            ''' Clears qTrnCode. Assigning an empty value through a typed setter does not set a
            ''' null, so this method is the way to do it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqTrnCodeNull()
                Me(Me.tablespUTFMatchingProcess.qTrnCodeColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Null test for qStockCode.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqStockCodeNull() As Boolean
                Return Me.IsNull(Me.tablespUTFMatchingProcess.qStockCodeColumn)
            End Function
            
            ''' <summary>
            ''' Stores DBNull in qStockCode. If the column does not allow nulls, DataRow rejects the
            ''' write here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqStockCodeNull()
                Me(Me.tablespUTFMatchingProcess.qStockCodeColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' TranUnit null test. Use it before arithmetic that depends on the transaction units.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsTranUnitNull() As Boolean
                Return Me.IsNull(Me.tablespUTFMatchingProcess.TranUnitColumn)
            End Function
            
            ''' <summary>
            ''' Clears TranUnit. The prior value stays available through the row's Original version
            ''' until changes are accepted.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetTranUnitNull()
                Me(Me.tablespUTFMatchingProcess.TranUnitColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' GrossProceed null test.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsGrossProceedNull() As Boolean
                Return Me.IsNull(Me.tablespUTFMatchingProcess.GrossProceedColumn)
            End Function
            
            ''' <summary>
            ''' Marks GrossProceed as missing by writing DBNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetGrossProceedNull()
                Me(Me.tablespUTFMatchingProcess.GrossProceedColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' NetProceed null test, independent of GrossProceed. Each column is checked on its
            ''' own, so one can be null while the other is filled.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsNetProceedNull() As Boolean
                Return Me.IsNull(Me.tablespUTFMatchingProcess.NetProceedColumn)
            End Function
            
            ''' <summary>
            ''' Stores DBNull in NetProceed.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetNetProceedNull()
                Me(Me.tablespUTFMatchingProcess.NetProceedColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' NetInvAmt null test.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsNetInvAmtNull() As Boolean
                Return Me.IsNull(Me.tablespUTFMatchingProcess.NetInvAmtColumn)
            End Function
            
            ''' <summary>
            ''' Clears NetInvAmt through the indexer, with the same change tracking as a typed
            ''' write.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetNetInvAmtNull()
                Me(Me.tablespUTFMatchingProcess.NetInvAmtColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' UpfrontRate null test.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsUpfrontRateNull() As Boolean
                Return Me.IsNull(Me.tablespUTFMatchingProcess.UpfrontRateColumn)
            End Function
            
            ''' <summary>
            ''' Writes DBNull into UpfrontRate.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetUpfrontRateNull()
                Me(Me.tablespUTFMatchingProcess.UpfrontRateColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Guard for the UpfrontCharge property: when this returns True, reading UpfrontCharge
            ''' throws StrongTypingException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsUpfrontChargeNull() As Boolean
                ' IsNull reads the current version of the cell, so it reflects any write made
                ' earlier in the same unit of work.
                Return Me.IsNull(Me.tablespUTFMatchingProcess.UpfrontChargeColumn)
            End Function
            
            ''' <summary>
            ''' Clears UpfrontCharge. Writing 0D through the property would instead store a real
            ''' zero and leave IsUpfrontChargeNull False.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetUpfrontChargeNull()
                ' Convert.DBNull is assigned directly, bypassing the Decimal conversion that the
                ' typed setter would apply.
                Me(Me.tablespUTFMatchingProcess.UpfrontChargeColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Guard for reading UpfrontRebate.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsUpfrontRebateNull() As Boolean
                Return Me.IsNull(Me.tablespUTFMatchingProcess.UpfrontRebateColumn)
            End Function
            
            ''' <summary>
            ''' Stores DBNull in UpfrontRebate. A later read of the property then throws until a
            ''' Decimal is written.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetUpfrontRebateNull()
                Me(Me.tablespUTFMatchingProcess.UpfrontRebateColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Guard for reading BankCharges.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsBankChargesNull() As Boolean
                Return Me.IsNull(Me.tablespUTFMatchingProcess.BankChargesColumn)
            End Function
            
            ''' <summary>
            ''' Clears BankCharges by writing DBNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetBankChargesNull()
                Me(Me.tablespUTFMatchingProcess.BankChargesColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Guard for reading GSTAmount. Example: on a row where GSTAmount was cleared, this
            ''' returns True and the property read would throw.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsGSTAmountNull() As Boolean
                Return Me.IsNull(Me.tablespUTFMatchingProcess.GSTAmountColumn)
            End Function
            
            ''' <summary>
            ''' Stores DBNull in GSTAmount.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetGSTAmountNull()
                Me(Me.tablespUTFMatchingProcess.GSTAmountColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Guard for reading CpgUpFrAmt.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsCpgUpFrAmtNull() As Boolean
                Return Me.IsNull(Me.tablespUTFMatchingProcess.CpgUpFrAmtColumn)
            End Function
            
            ''' <summary>
            ''' Clears CpgUpFrAmt.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetCpgUpFrAmtNull()
                Me(Me.tablespUTFMatchingProcess.CpgUpFrAmtColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Guard for reading BaseCommAmt.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsBaseCommAmtNull() As Boolean
                Return Me.IsNull(Me.tablespUTFMatchingProcess.BaseCommAmtColumn)
            End Function
            
            ''' <summary>
            ''' Writes DBNull into BaseCommAmt.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetBaseCommAmtNull()
                Me(Me.tablespUTFMatchingProcess.BaseCommAmtColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Guard for reading the Double BaseCommRate. A null here is distinct from a stored
            ''' rate of 0.0.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsBaseCommRateNull() As Boolean
                Return Me.IsNull(Me.tablespUTFMatchingProcess.BaseCommRateColumn)
            End Function
            
            ''' <summary>
            ''' Clears BaseCommRate, after which IsBaseCommRateNull returns True.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetBaseCommRateNull()
                Me(Me.tablespUTFMatchingProcess.BaseCommRateColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Guard for reading CommAdj.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsCommAdjNull() As Boolean
                Return Me.IsNull(Me.tablespUTFMatchingProcess.CommAdjColumn)
            End Function
            
            ''' <summary>
            ''' Stores DBNull in CommAdj.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetCommAdjNull()
                Me(Me.tablespUTFMatchingProcess.CommAdjColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Guard for reading CpgCommAmt. When it returns True, the typed getter would raise
            ''' StrongTypingException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsCpgCommAmtNull() As Boolean
                ' Same IsNull lookup as every other null test here, keyed by the CpgCommAmtColumn
                ' object.
                Return Me.IsNull(Me.tablespUTFMatchingProcess.CpgCommAmtColumn)
            End Function
            
        End Class
        
    End Class
    
End Namespace
