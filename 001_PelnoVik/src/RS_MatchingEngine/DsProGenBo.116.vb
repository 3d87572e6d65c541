' Typed row classes for a DataSet: each one wraps a DataRow and reads or writes its cells through
' the column objects of its own typed table, so callers get named, typed properties instead of
' indexing by column name. Each constructor takes the DataRowBuilder that the owning table
' supplies when it creates a row, casts Me.Table to that typed table, and keeps it in a field that
' every accessor then reads. Getters convert the boxed cell with CType, which Option Strict Off
' lets compile against Object. Some getters turn a DBNull failure into a StrongTypingException,
' and paired IsXNull/SetXNull members let callers test for DBNull or store it. Callers should test
' IsXNull before reading such a column.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Namespace RS_MatchingEngine
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class pLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The getter has no DBNull guard: a DBNull cell makes CType throw a plain
        ''' InvalidCastException, not a StrongTypingException. Assigning through the setter goes
        ''' through the DataRow indexer, so the table raises its column-change events and the row's
        ''' state can move to Modified.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BCC() As String
            Get
                ' The indexer returns Object. CType to String passes string cells through
                ' unchanged and fails only on DBNull.
                Return CType(Me(Me.tablepLorvoVexDailyTrialBalanceMstSelectByRptGrp2ID.BCCColumn),String)
            End Get
            Set
                ' The setter runs the same indexer logic as any DataRow write, including the
                ' column's own type and constraint checks.
                Me(Me.tablepLorvoVexDailyTrialBalanceMstSelectByRptGrp2ID.BCCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Description follows the same string pattern as BCC, so DBNull must be handled by the
        ''' caller, for example through the base IsNull on the column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Description() As String
            Get
                Return CType(Me(Me.tablepLorvoVexDailyTrialBalanceMstSelectByRptGrp2ID.DescriptionColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexDailyTrialBalanceMstSelectByRptGrp2ID.DescriptionColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal column that may hold DBNull. A cell holding 1250.75 returns 1250.75D. After
        ''' SetTotAmtNull, reading this property throws a StrongTypingException instead of returning
        ''' zero.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotAmt() As Decimal
            Get
                ' The Try exists so a DBNull cell surfaces as a StrongTypingException naming the
                ' column and table, rather than as a bare cast error.
                Try 
                    Return CType(Me(Me.tablepLorvoVexDailyTrialBalanceMstSelectByRptGrp2ID.TotAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    ' The original InvalidCastException is kept as the inner exception. Any
                    ' InvalidCastException from this conversion is caught here, and the message
                    ' always says DBNull.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotAmt' in table 'pLorvoVexDailyTrialBalanceMstSelectByRptGrp2ID"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                ' The boxed Decimal is checked against the column's DataType by the indexer, which
                ' throws an ArgumentException if the value cannot be stored there.
                Me(Me.tablepLorvoVexDailyTrialBalanceMstSelectByRptGrp2ID.TotAmtColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns True only when the cell holds DBNull. Callers should test this before reading
        ''' TotAmt to avoid the exception path.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTotAmtNull() As Boolean
            ' IsNull looks up the cell by the DataColumn object rather than by name, so renaming
            ' the column does not break this check.
            Return Me.IsNull(Me.tablepLorvoVexDailyTrialBalanceMstSelectByRptGrp2ID.TotAmtColumn)
        End Function
        
        ''' <summary>
        ''' Clears TotAmt by storing DBNull. Afterwards IsTotAmtNull returns True and the TotAmt
        ''' getter throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTotAmtNull()
            ' Convert.DBNull is the same value as DBNull.Value, which is what IsNull tests for.
            Me(Me.tablepLorvoVexDailyTrialBalanceMstSelectByRptGrp2ID.TotAmtColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class sp_SYSAccCheckingToolRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed table reference, assigned once in the constructor. No member of this class reads
        ''' it, so cells are reached only through base DataRow members such as the indexer.
        ''' </summary>
        Private tablesp_SYSAccCheckingTool As sp_SYSAccCheckingToolDataTable
        
        ''' <summary>
        ''' Friend blocks construction from outside the assembly. DataRowBuilder has no public
        ''' constructor, so rows can only come from their table's row-creation path.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' The base constructor attaches the row to the builder's table. Me.Table is only valid
            ' after this call, so the cast must come second.
            MyBase.New(rb)
            ' Throws InvalidCastException if the builder belonged to any other table type.
            Me.tablesp_SYSAccCheckingTool = CType(Me.Table,sp_SYSAccCheckingToolDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class pLorvoVexDailyTrialBalanceMstEOYRollingRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Set once in the constructor and read by no member of this class. Data in these rows is
        ''' reached through the base DataRow indexer.
        ''' </summary>
        Private tablepLorvoVexDailyTrialBalanceMstEOYRolling As pLorvoVexDailyTrialBalanceMstEOYRollingDataTable
        
        ''' <summary>
        ''' Same construction contract as the other rows: only the owning table can supply the
        ''' builder.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' Must run before the cast below, because Me.Table is not yet set until this call
            ' returns.
            MyBase.New(rb)
            ' Fails with InvalidCastException unless the row's table is a
            ' pLorvoVexDailyTrialBalanceMstEOYRollingDataTable.
            Me.tablepLorvoVexDailyTrialBalanceMstEOYRolling = CType(Me.Table,pLorvoVexDailyTrialBalanceMstEOYRollingDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed table reference for this row. This class adds no typed columns, so the field is
        ''' not read here.
        ''' </summary>
        Private tablepLorvoVexSettlementTrnUpdateBnkAmtBySettleID As pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDDataTable
        
        ''' <summary>
        ''' Reachable only through the table's builder, which ties each instance to exactly one
        ''' table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' The base constructor copies the table from the builder. That is what makes Me.Table
            ' usable on the next line.
            MyBase.New(rb)
            ' A builder from a table of another type makes this cast throw during row creation.
            Me.tablepLorvoVexSettlementTrnUpdateBnkAmtBySettleID = CType(Me.Table,pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Holds the typed table so qFundCode can reach its column object without a name lookup.
        ''' </summary>
        Private tablepLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStock As pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockDataTable
        
        ''' <summary>
        ''' Created by the owning table, never directly, because the builder comes from that table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' Base construction comes first because it sets Me.Table, which the following cast
            ' reads.
            MyBase.New(rb)
            ' The cast succeeds only when the row was built by a
            ' pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockDataTable.
            Me.tablepLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStock = CType(Me.Table,pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockDataTable)
        End Sub
        
        ''' <summary>
        ''' The only typed accessor in this row. A DBNull cell makes the getter throw
        ''' InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                ' Reads through the stored table's column object, so this breaks if the field was
                ' never assigned.
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStock.qFundCodeColumn),String)
            End Get
            Set
                ' Writes go through the DataRow indexer with its usual type checks and change
                ' events.
                Me(Me.tablepLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStock.qFundCodeColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class pLorvoVexPositionTrnCheckTranRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Set by the constructor and used by every column accessor and null helper in this row.
        ''' </summary>
        Private tablepLorvoVexPositionTrnCheckTran As pLorvoVexPositionTrnCheckTranDataTable
        
        ''' <summary>
        ''' Rows of this type are produced by their table, which supplies the builder argument.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' Must precede the cast, because Me.Table is only populated by the base constructor.
            MyBase.New(rb)
            ' The cast ties this row to pLorvoVexPositionTrnCheckTranDataTable. Every accessor below
            ' depends on the field being set here.
            Me.tablepLorvoVexPositionTrnCheckTran = CType(Me.Table,pLorvoVexPositionTrnCheckTranDataTable)
        End Sub
        
        ''' <summary>
        ''' Double column that may be DBNull. A stored 12.5 returns 12.5. A DBNull cell raises
        ''' StrongTypingException, so test IsPercNull first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Perc() As Double
            Get
                ' The Try turns the cast failure on DBNull into a StrongTypingException that names
                ' Perc and its table.
                Try 
                    Return CType(Me(Me.tablepLorvoVexPositionTrnCheckTran.PercColumn),Double)
                Catch e As Global.System.InvalidCastException
                    ' The inner exception keeps the original InvalidCastException for diagnosis.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Perc' in table 'pLorvoVexPositionTrnCheckTran' is DBNull.", e)
                End Try
            End Get
            Set
                ' Storing a Double passes the value boxed to the indexer. To clear the cell, use
                ' SetPercNull instead.
                Me(Me.tablepLorvoVexPositionTrnCheckTran.PercColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String column without a null helper in this row. A DBNull cell throws
        ''' InvalidCastException from CType.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qEventTrxID() As String
            Get
                ' CType on the boxed cell returns the string unchanged when the cell holds text.
                Return CType(Me(Me.tablepLorvoVexPositionTrnCheckTran.qEventTrxIDColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionTrnCheckTran.qEventTrxIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same unguarded string pattern. Callers that tolerate missing data must check the base
        ''' IsNull with qTrnCodeColumn first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qTrnCode() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionTrnCheckTran.qTrnCodeColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionTrnCheckTran.qTrnCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads and writes qProductTypeColumn of this row's table. DBNull is not caught here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qProductType() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionTrnCheckTran.qProductTypeColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionTrnCheckTran.qProductTypeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' An empty string and DBNull are different: an empty string reads back as itself, while
        ''' DBNull throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettCurrency() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionTrnCheckTran.SettCurrencyColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionTrnCheckTran.SettCurrencyColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' No DBNull wrapping, so a null Remarks cell surfaces as a bare InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Remarks() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionTrnCheckTran.RemarksColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionTrnCheckTran.RemarksColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CType to Date unboxes a stored DateTime. A DBNull cell throws InvalidCastException
        ''' because this getter has no Try.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TradeDate() As Date
            Get
                ' The Date returned carries whatever time part was stored. Nothing here truncates
                ' it to a day.
                Return CType(Me(Me.tablepLorvoVexPositionTrnCheckTran.TradeDateColumn),Date)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionTrnCheckTran.TradeDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same Date pattern as TradeDate, reading AccDateColumn instead.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccDate() As Date
            Get
                Return CType(Me(Me.tablepLorvoVexPositionTrnCheckTran.AccDateColumn),Date)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionTrnCheckTran.AccDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Double getter with no Try, unlike Marketprice, so DBNull here surfaces as
        ''' InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TranPrice() As Double
            Get
                Return CType(Me(Me.tablepLorvoVexPositionTrnCheckTran.TranPriceColumn),Double)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionTrnCheckTran.TranPriceColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Plain string accessor on qStockCodeColumn, with the same DBNull behavior as the other
        ''' unguarded strings.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionTrnCheckTran.qStockCodeColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionTrnCheckTran.qStockCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Also named qFundCode in two other row classes, but this one is bound to this row's table
        ''' column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionTrnCheckTran.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionTrnCheckTran.qFundCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal getter without a null guard. A stored 100 returns 100D, and DBNull throws
        ''' InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnitFaceValue() As Decimal
            Get
                Return CType(Me(Me.tablepLorvoVexPositionTrnCheckTran.UnitFaceValueColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionTrnCheckTran.UnitFaceValueColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable Double column: pair reads with IsMarketpriceNull, because DBNull becomes
        ''' StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Marketprice() As Double
            Get
                ' The Try only exists to rewrap the DBNull cast failure with the column and table
                ' named.
                Try 
                    Return CType(Me(Me.tablepLorvoVexPositionTrnCheckTran.MarketpriceColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Marketprice' in table 'pLorvoVexPositionTrnCheckTran' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexPositionTrnCheckTran.MarketpriceColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable Integer column. If the cell held a non-integral number, CType would round it,
        ''' with halves going to the even neighbor, so 2.5 gives 2.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CloseCycle() As Integer
            Get
                Try 
                    ' Any InvalidCastException raised by this conversion is reported with the
                    ' DBNull message below.
                    Return CType(Me(Me.tablepLorvoVexPositionTrnCheckTran.CloseCycleColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CloseCycle' in table 'pLorvoVexPositionTrnCheckTran' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexPositionTrnCheckTran.CloseCycleColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable Double column. A DBNull cell is reported as StrongTypingException, so check
        ''' IsMarketvalueNull before reading.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Marketvalue() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexPositionTrnCheckTran.MarketvalueColumn),Double)
                Catch e As Global.System.InvalidCastException
                    ' The message string is split across two literals only for line length. The
                    ' text is continuous.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Marketvalue' in table 'pLorvoVexPositionTrnCheckTran' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexPositionTrnCheckTran.MarketvalueColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal getter without a Try. DBNull in SCNetProceedColumn throws InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SCNetProceed() As Decimal
            Get
                Return CType(Me(Me.tablepLorvoVexPositionTrnCheckTran.SCNetProceedColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionTrnCheckTran.SCNetProceedColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unguarded Date accessor on KeyInDateColumn. It behaves the same as TradeDate and
        ''' AccDate.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tablepLorvoVexPositionTrnCheckTran.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionTrnCheckTran.KeyInDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' True only for DBNull in PercColumn. A stored 0.0 returns False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPercNull() As Boolean
            Return Me.IsNull(Me.tablepLorvoVexPositionTrnCheckTran.PercColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in Perc. Afterwards the Perc getter throws until a Double is assigned
        ''' again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPercNull()
            Me(Me.tablepLorvoVexPositionTrnCheckTran.PercColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Lets callers skip rows whose Marketprice is DBNull before reading the Double.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMarketpriceNull() As Boolean
            Return Me.IsNull(Me.tablepLorvoVexPositionTrnCheckTran.MarketpriceColumn)
        End Function
        
        ''' <summary>
        ''' Clears Marketprice. Assigning a Double later replaces the DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMarketpriceNull()
            Me(Me.tablepLorvoVexPositionTrnCheckTran.MarketpriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Distinguishes a missing CloseCycle from a stored 0, which the Integer getter cannot do.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCloseCycleNull() As Boolean
            Return Me.IsNull(Me.tablepLorvoVexPositionTrnCheckTran.CloseCycleColumn)
        End Function
        
        ''' <summary>
        ''' Writes DBNull to CloseCycleColumn. The getter then raises StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCloseCycleNull()
            Me(Me.tablepLorvoVexPositionTrnCheckTran.CloseCycleColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when Marketvalue holds DBNull. Test this before reading the Double property.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMarketvalueNull() As Boolean
            Return Me.IsNull(Me.tablepLorvoVexPositionTrnCheckTran.MarketvalueColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in Marketvalue through the same indexer path as the setter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMarketvalueNull()
            Me(Me.tablepLorvoVexPositionTrnCheckTran.MarketvalueColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class sp_CheckInvalidTran_PriceThresHoldRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Set in the constructor. Every accessor in this class goes through it to reach column
        ''' objects.
        ''' </summary>
        Private tablesp_CheckInvalidTran_PriceThresHold As sp_CheckInvalidTran_PriceThresHoldDataTable
        
        ''' <summary>
        ''' Only the owning table's builder can create this row, which keeps the cast below valid.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' Runs first so that Me.Table refers to the builder's table before it is cast.
            MyBase.New(rb)
            ' An incompatible table type would make construction fail here with
            ' InvalidCastException.
            Me.tablesp_CheckInvalidTran_PriceThresHold = CType(Me.Table,sp_CheckInvalidTran_PriceThresHoldDataTable)
        End Sub
        
        ''' <summary>
        ''' Unguarded string accessor. A DBNull cell makes CType throw InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tablesp_CheckInvalidTran_PriceThresHold.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tablesp_CheckInvalidTran_PriceThresHold.qFundCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same pattern on qStockCodeColumn of this row's own table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                Return CType(Me(Me.tablesp_CheckInvalidTran_PriceThresHold.qStockCodeColumn),String)
            End Get
            Set
                Me(Me.tablesp_CheckInvalidTran_PriceThresHold.qStockCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String accessor without a null helper. Use the base IsNull on qTrnCodeColumn when DBNull
        ''' is possible.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qTrnCode() As String
            Get
                Return CType(Me(Me.tablesp_CheckInvalidTran_PriceThresHold.qTrnCodeColumn),String)
            End Get
            Set
                Me(Me.tablesp_CheckInvalidTran_PriceThresHold.qTrnCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads qProductTypeColumn. Its DBNull behavior matches the other unguarded strings here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qProductType() As String
            Get
                Return CType(Me(Me.tablesp_CheckInvalidTran_PriceThresHold.qProductTypeColumn),String)
            End Get
            Set
                Me(Me.tablesp_CheckInvalidTran_PriceThresHold.qProductTypeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal without a Try, so DBNull surfaces as InvalidCastException rather than
        ''' StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnitFaceValue() As Decimal
            Get
                Return CType(Me(Me.tablesp_CheckInvalidTran_PriceThresHold.UnitFaceValueColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_CheckInvalidTran_PriceThresHold.UnitFaceValueColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' TranPrice is unguarded, while Price and PriceMovement below are wrapped and have null
        ''' helpers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TranPrice() As Double
            Get
                Return CType(Me(Me.tablesp_CheckInvalidTran_PriceThresHold.TranPriceColumn),Double)
            End Get
            Set
                Me(Me.tablesp_CheckInvalidTran_PriceThresHold.TranPriceColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable Double column. Check IsPriceNull before reading, since DBNull becomes
        ''' StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Price() As Double
            Get
                Try 
                    Return CType(Me(Me.tablesp_CheckInvalidTran_PriceThresHold.PriceColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Price' in table 'sp_CheckInvalidTran_PriceThresHold' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_CheckInvalidTran_PriceThresHold.PriceColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable Double column. A stored -0.75 reads back as -0.75, and DBNull raises
        ''' StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PriceMovement() As Double
            Get
                ' The Try only rewraps the cast failure, and the original exception stays as the
                ' inner one.
                Try 
                    Return CType(Me(Me.tablesp_CheckInvalidTran_PriceThresHold.PriceMovementColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PriceMovement' in table 'sp_CheckInvalidTran_PriceThresHold' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_CheckInvalidTran_PriceThresHold.PriceMovementColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns True only for DBNull, letting callers tell a missing Price from a stored 0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPriceNull() As Boolean
            Return Me.IsNull(Me.tablesp_CheckInvalidTran_PriceThresHold.PriceColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in Price. The Price getter throws until a new value is set.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPriceNull()
            Me(Me.tablesp_CheckInvalidTran_PriceThresHold.PriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Test this before reading PriceMovement to avoid the exception path.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPriceMovementNull() As Boolean
            Return Me.IsNull(Me.tablesp_CheckInvalidTran_PriceThresHold.PriceMovementColumn)
        End Function
        
        ''' <summary>
        ''' Clears PriceMovement by writing DBNull through the indexer.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPriceMovementNull()
            Me(Me.tablesp_CheckInvalidTran_PriceThresHold.PriceMovementColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class pvLorvoVexPositionMstHstGetDerHoldingSelectRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Built only by the owning table's builder, following the same contract as the other rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' Base construction sets Me.Table, which the cast below needs.
            MyBase.New(rb)
            ' The cast ties this row to pvLorvoVexPositionMstHstGetDerHoldingSelectDataTable.
            Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect = CType(Me.Table,pvLorvoVexPositionMstHstGetDerHoldingSelectDataTable)
        End Sub
        
        ''' <summary>
        ''' Integer accessor without a Try. A DBNull cell throws InvalidCastException from CType.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qMasterFlag() As Integer
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.qMasterFlagColumn),Integer)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.qMasterFlagColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Date accessor with no DBNull handling. It returns the stored DateTime as is.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HistoryDate() As Date
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.HistoryDateColumn),Date)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.HistoryDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String accessor on qMasterIDColumn. A DBNull cell is not converted to Nothing; it
        ''' throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qMasterID() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.qMasterIDColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.qMasterIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same unguarded string pattern, bound to this row's own qProductTypeColumn.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qProductType() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.qProductTypeColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.qProductTypeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unguarded Date. Callers reading rows that may lack a purchase date must test the base
        ''' IsNull first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PurchaseDate() As Date
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.PurchaseDateColumn),Date)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.PurchaseDateColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
