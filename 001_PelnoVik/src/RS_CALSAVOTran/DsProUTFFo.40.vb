' Typed row classes for a DataSet hold the result rows of a matching procedure and of its edit
' counterpart, and let callers read and write each column as a .NET type instead of an untyped
' object. The first row class pairs an Is...Null test with a Set...Null writer for each nullable
' column. The second row class exposes get/set properties that cast the stored object and convert
' a DBNull into a StrongTypingException that names the column and table. Both classes reach their
' columns through a table reference held by the row, and the edit row's constructor sets that
' reference before any accessor can run. Option Strict Off permits the implicit late-bound
' conversions that CType relies on here.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Namespace RS_CALSAVOTran
Partial Public Class DsProUTFFo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class spUTFMatchingProcessRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Checks the row's default version of the column, so while the row is inside BeginEdit it
        ''' reports on the proposed value rather than the committed one. Callers should test this
        ''' before any typed read of the same column, because a cast of DBNull to Decimal fails
        ''' instead of yielding zero.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBaseCommAmtNull() As Boolean
            Return Me.IsNull(Me.tablespUTFMatchingProcess.BaseCommAmtColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull rather than 0, so a row with no base commission stays distinct from one
        ''' with a zero commission, and IsBaseCommAmtNull returns True right after this call.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBaseCommAmtNull()
            Me(Me.tablespUTFMatchingProcess.BaseCommAmtColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Answers only the null question; it never reads or converts the stored number, so it
        ''' cannot throw a cast error even when the column holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBaseCommRateNull() As Boolean
            Return Me.IsNull(Me.tablespUTFMatchingProcess.BaseCommRateColumn)
        End Function
        
        ''' <summary>
        ''' Writing through the row indexer raises the table's ColumnChanging and ColumnChanged
        ''' events, and on an unchanged row outside BeginEdit it moves RowState to Modified, so
        ''' clearing a value counts as a change for a later update.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBaseCommRateNull()
            Me(Me.tablespUTFMatchingProcess.BaseCommRateColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Same null test as the other members, applied to the commission adjustment column; it
        ''' lets a caller tell "no adjustment recorded" apart from an adjustment of 0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCommAdjNull() As Boolean
            Return Me.IsNull(Me.tablespUTFMatchingProcess.CommAdjColumn)
        End Function
        
        ''' <summary>
        ''' A deleted row cannot be written through the indexer, so calling this on a row whose
        ''' RowState is Deleted throws instead of clearing the value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCommAdjNull()
            Me(Me.tablespUTFMatchingProcess.CommAdjColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Goes through the DataColumn object held by the cached table reference rather than
        ''' through a column name string, so a renamed column in the table definition breaks the
        ''' build instead of failing at run time.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCpgCommAmtNull() As Boolean
            Return Me.IsNull(Me.tablespUTFMatchingProcess.CpgCommAmtColumn)
        End Function
        
        ''' <summary>
        ''' After this call, a typed read of the same column throws until a real value is written
        ''' again, so set a value before handing the row to code that reads amounts without
        ''' checking.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCpgCommAmtNull()
            Me(Me.tablespUTFMatchingProcess.CpgCommAmtColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for the transaction price; reading a price that was never filled would otherwise
        ''' surface as a cast failure instead of a clear "no price" answer.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTranPriceNull() As Boolean
            Return Me.IsNull(Me.tablespUTFMatchingProcess.TranPriceColumn)
        End Function
        
        ''' <summary>
        ''' Clears the price with DBNull so that later reads can tell "no price" apart from a price
        ''' of 0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTranPriceNull()
            Me(Me.tablespUTFMatchingProcess.TranPriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Follows the same pattern for the service fee: True only when the stored object is
        ''' DBNull, and False for any stored number, including 0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsServiceFeeNull() As Boolean
            Return Me.IsNull(Me.tablespUTFMatchingProcess.ServiceFeeColumn)
        End Function
        
        ''' <summary>
        ''' Like the other Set...Null members, this changes only this row's value and leaves every
        ''' other column on the row as it was.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetServiceFeeNull()
            Me(Me.tablespUTFMatchingProcess.ServiceFeeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for the split column; together with the two PRS columns below it, this lets
        ''' callers detect which optional PRS details a result row carries before reading any of
        ''' them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRSSplitNull() As Boolean
            Return Me.IsNull(Me.tablespUTFMatchingProcess.PRSSplitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRSSplitNull()
            Me(Me.tablespUTFMatchingProcess.PRSSplitColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Reports whether the original transaction identifier for the PRS case is absent; test
        ''' each of the three PRS columns on its own, because this code does not tie them together.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRSOriUTFIDNull() As Boolean
            Return Me.IsNull(Me.tablespUTFMatchingProcess.PRSOriUTFIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRSOriUTFIDNull()
            Me(Me.tablespUTFMatchingProcess.PRSOriUTFIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Only DBNull counts as null here; an empty string stored in a text column makes this
        ''' return False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRSAccTypeNull() As Boolean
            Return Me.IsNull(Me.tablespUTFMatchingProcess.PRSAccTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRSAccTypeNull()
            Me(Me.tablespUTFMatchingProcess.PRSAccTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when no settlement currency is stored for the row; a caller that needs the currency
        ''' should branch on this rather than catch an exception.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSettleCurrencyNull() As Boolean
            Return Me.IsNull(Me.tablespUTFMatchingProcess.SettleCurrencyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSettleCurrencyNull()
            Me(Me.tablespUTFMatchingProcess.SettleCurrencyColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for the rounding value; the check reads nothing else on the row and changes
        ''' nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsUnitRoundingNull() As Boolean
            Return Me.IsNull(Me.tablespUTFMatchingProcess.UnitRoundingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetUnitRoundingNull()
            Me(Me.tablespUTFMatchingProcess.UnitRoundingColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Last pair on the row: same default-version null check, applied to the campaign code
        ''' column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqCampaignCodeNull() As Boolean
            Return Me.IsNull(Me.tablespUTFMatchingProcess.qCampaignCodeColumn)
        End Function
        
        ''' <summary>
        ''' Clears the campaign code through the same indexer path, so the change events and
        ''' RowState rules noted above apply here too.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqCampaignCodeNull()
            Me(Me.tablespUTFMatchingProcess.qCampaignCodeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class spUTFMatchingProcessEditRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Friend, so outside code cannot construct the row directly; rows come from the table's
        ''' own row creation, which supplies the DataRowBuilder that binds the new row to that
        ''' table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' The base constructor must run first, because Me.Table is only set once DataRow has
            ' attached the row to its table through the builder.
            MyBase.New(rb)
            ' Caches the owning table as its typed class, so every accessor below can reach its
            ' DataColumn objects without a cast each time; if the row were built for any other
            ' table type, this CType would throw during construction.
            Me.tablespUTFMatchingProcessEdit = CType(Me.Table,spUTFMatchingProcessEditDataTable)
        End Sub
        
        ''' <summary>
        ''' Unlike every other property on this row, the getter has no Try/Catch, so a DBNull here
        ''' surfaces as the raw InvalidCastException from CType and not as a StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qUTFTrnID() As String
            Get
                ' Casts the stored object straight to String, so any non-null value comes back as
                ' is and only DBNull fails the conversion.
                Return CType(Me(Me.tablespUTFMatchingProcessEdit.qUTFTrnIDColumn),String)
            End Get
            Set
                ' Assigns through the indexer with no checks of its own; the DataColumn decides
                ' whether the value is accepted, and a value it cannot store raises an
                ' ArgumentException.
                Me(Me.tablespUTFMatchingProcessEdit.qUTFTrnIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Read pattern shared by the properties below: index by the cached column, cast to the
        ''' declared type, and turn a failed cast into a StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                ' The Try is the only thing that translates a DBNull into a typed error, so
                ' callers catching StrongTypingException rely on it being kept around every cast.
                Try 
                    Return CType(Me(Me.tablespUTFMatchingProcessEdit.qFundCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' Passes the InvalidCastException as the inner exception, so the original
                    ' conversion failure stays available to whoever logs or inspects it.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qFundCode' in table 'spUTFMatchingProcessEdit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespUTFMatchingProcessEdit.qFundCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Example: if TradeDate holds DBNull, CType(DBNull, Date) throws InvalidCastException, the
        ''' Catch rethrows it as StrongTypingException naming TradeDate and
        ''' spUTFMatchingProcessEdit, and no default date such as MinValue is ever returned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TradeDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablespUTFMatchingProcessEdit.TradeDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TradeDate' in table 'spUTFMatchingProcessEdit' is DBNull.", e)
                End Try
            End Get
            Set
                ' The value is a Date, so it arrives already typed; the column stores it as it is
                ' and keeps no separate time zone information.
                Me(Me.tablespUTFMatchingProcessEdit.TradeDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each of the three date properties reads and writes its own column independently; this
        ''' row enforces no order between trade, value and settlement dates.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValueDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablespUTFMatchingProcessEdit.ValueDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    ' The message text is split across two source lines only by string
                    ' concatenation with line continuation; the exception receives one unbroken
                    ' sentence.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ValueDate' in table 'spUTFMatchingProcessEdit' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablespUTFMatchingProcessEdit.ValueDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same guarded Date read as TradeDate, so a missing settlement date fails loudly here
        ''' rather than giving a wrong date.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettleDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablespUTFMatchingProcessEdit.SettleDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SettleDate' in table 'spUTFMatchingProcessEdit' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablespUTFMatchingProcessEdit.SettleDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String columns use the same guard, because a DBNull cannot be cast to String either; an
        ''' empty string, by contrast, is returned normally.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCPCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablespUTFMatchingProcessEdit.qCPCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qCPCode' in table 'spUTFMatchingProcessEdit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespUTFMatchingProcessEdit.qCPCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guarded String read; a caller that must tolerate a missing value has to check the column
        ''' with IsNull on the row before reading this.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qAgentCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablespUTFMatchingProcessEdit.qAgentCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qAgentCode' in table 'spUTFMatchingProcessEdit' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablespUTFMatchingProcessEdit.qAgentCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same String pattern; the value is returned exactly as stored, with no trimming or case
        ''' change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qTrnCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablespUTFMatchingProcessEdit.qTrnCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qTrnCode' in table 'spUTFMatchingProcessEdit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespUTFMatchingProcessEdit.qTrnCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Stock code and stock name sit in separate columns, so updating one through its setter
        ''' leaves the other unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablespUTFMatchingProcessEdit.qStockCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qStockCode' in table 'spUTFMatchingProcessEdit' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablespUTFMatchingProcessEdit.qStockCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Amounts and unit counts are Decimal, so a value such as 1000.5 written here reads back
        ''' as exactly 1000.5, with no binary rounding.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TranUnit() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespUTFMatchingProcessEdit.TranUnitColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TranUnit' in table 'spUTFMatchingProcessEdit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespUTFMatchingProcessEdit.TranUnitColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal read of the gross amount; this row never derives it from units and price, so it
        ''' returns whatever was last stored.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GrossProceed() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespUTFMatchingProcessEdit.GrossProceedColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GrossProceed' in table 'spUTFMatchingProcessEdit' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespUTFMatchingProcessEdit.GrossProceedColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Net and gross are independent columns; setting GrossProceed does not recompute
        ''' NetProceed, and the caller must keep them consistent.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NetProceed() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespUTFMatchingProcessEdit.NetProceedColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NetProceed' in table 'spUTFMatchingProcessEdit' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablespUTFMatchingProcessEdit.NetProceedColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same guarded Decimal read; a DBNull here throws rather than reading as 0, so sums over
        ''' many rows must skip or check null rows first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NetInvAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespUTFMatchingProcessEdit.NetInvAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NetInvAmt' in table 'spUTFMatchingProcessEdit' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablespUTFMatchingProcessEdit.NetInvAmtColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Rates are Double rather than Decimal, so a rate written as 0.1 is held as the nearest
        ''' binary fraction; multiplying it by a Decimal amount needs an explicit conversion and
        ''' rounding step.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UpfrontRate() As Double
            Get
                Try 
                    Return CType(Me(Me.tablespUTFMatchingProcessEdit.UpfrontRateColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UpfrontRate' in table 'spUTFMatchingProcessEdit' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                ' The Double goes into the column as given; no range check is made here, so a
                ' negative or very large rate is accepted if the column type allows it.
                Me(Me.tablespUTFMatchingProcessEdit.UpfrontRateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The upfront charge is a separate Decimal column from UpfrontRate; this row never
        ''' computes the charge from the rate, so both must be set.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UpfrontCharge() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespUTFMatchingProcessEdit.UpfrontChargeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UpfrontCharge' in table 'spUTFMatchingProcessEdit' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablespUTFMatchingProcessEdit.UpfrontChargeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guarded Decimal read of the rebate; it has no link to UpfrontCharge in this code, so a
        ''' rebate larger than the charge is not rejected here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UpfrontRebate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespUTFMatchingProcessEdit.UpfrontRebateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UpfrontRebate' in table 'spUTFMatchingProcessEdit' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespUTFMatchingProcessEdit.UpfrontRebateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same Decimal pattern; bank charges are stored and returned as is, without rounding to
        ''' any currency precision.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BankCharges() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespUTFMatchingProcessEdit.BankChargesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BankCharges' in table 'spUTFMatchingProcessEdit' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablespUTFMatchingProcessEdit.BankChargesColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guarded Decimal read; the tax amount is kept in its own column and never derived here
        ''' from the other amounts.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespUTFMatchingProcessEdit.GSTAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GSTAmount' in table 'spUTFMatchingProcessEdit' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablespUTFMatchingProcessEdit.GSTAmountColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Follows the Decimal pattern; like the other amounts, it is held apart from the rate
        ''' columns, which are Double.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CpgUpFrAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespUTFMatchingProcessEdit.CpgUpFrAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CpgUpFrAmt' in table 'spUTFMatchingProcessEdit' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablespUTFMatchingProcessEdit.CpgUpFrAmtColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Shares its name with a column on the other row class, but reads through this row's own
        ''' table reference, so the two rows never see each other's values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BaseCommAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespUTFMatchingProcessEdit.BaseCommAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BaseCommAmt' in table 'spUTFMatchingProcessEdit' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespUTFMatchingProcessEdit.BaseCommAmtColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Double rate paired with the Decimal BaseCommAmt above; neither property updates the
        ''' other when set.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BaseCommRate() As Double
            Get
                Try 
                    Return CType(Me(Me.tablespUTFMatchingProcessEdit.BaseCommRateColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BaseCommRate' in table 'spUTFMatchingProcessEdit' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablespUTFMatchingProcessEdit.BaseCommRateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Double like the other rates; the guard still turns a DBNull into a StrongTypingException
        ''' naming CommAdj.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CommAdj() As Double
            Get
                Try 
                    Return CType(Me(Me.tablespUTFMatchingProcessEdit.CommAdjColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CommAdj' in table 'spUTFMatchingProcessEdit' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tablespUTFMatchingProcessEdit.CommAdjColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same guarded Decimal read; it returns the stored amount without applying CommAdj or any
        ''' rate.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CpgCommAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespUTFMatchingProcessEdit.CpgCommAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CpgCommAmt' in table 'spUTFMatchingProcessEdit' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablespUTFMatchingProcessEdit.CpgCommAmtColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The price is a Double here while the matching unit count is Decimal, so a product such
        ''' as TranUnit times TranPrice needs an explicit conversion of one side.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TranPrice() As Double
            Get
                Try 
                    Return CType(Me(Me.tablespUTFMatchingProcessEdit.TranPriceColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TranPrice' in table 'spUTFMatchingProcessEdit' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablespUTFMatchingProcessEdit.TranPriceColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Final String column, read with the same DBNull guard as the others.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockName() As String
            Get
                Try 
                    Return CType(Me(Me.tablespUTFMatchingProcessEdit.StockNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockName' in table 'spUTFMatchingProcessEdit' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                ' Writing a new name changes only this row's StockName column; the stock code
                ' column is not checked or updated to match.
                Me(Me.tablespUTFMatchingProcessEdit.StockNameColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
