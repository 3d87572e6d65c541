' Gives typed access to the rows of several query-result tables inside the DsProGenBo DataSet, so
' callers read and write cells through named, typed properties instead of the Object-typed DataRow
' indexer. The row classes share one pattern: the owning table builds a row through a
' DataRowBuilder, the Friend constructor caches that table cast to its typed class, and every
' property then indexes the row with a column object taken from the cached table. Getters convert
' the stored Object with CType. For columns that may hold DBNull, the getter wraps the failed cast
' in a StrongTypingException, and paired IsXxxNull and SetXxxNull methods let callers test for
' DBNull or write it. Option Strict Off permits implicit narrowing and late binding throughout the
' file.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_WelneRio
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class pLorvoVexPositionTrnSelectSumGainsRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Returns True when the TotTranIncome cell holds DBNull, using DataRow.IsNull with the
            ''' column object from the typed table. Call this before reading a typed TotTranIncome
            ''' value, because a cast of DBNull to a value type fails at run time.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsTotTranIncomeNull() As Boolean
                Return Me.IsNull(Me.tablepLorvoVexPositionTrnSelectSumGains.TotTranIncomeColumn)
            End Function
            
            ''' <summary>
            ''' Writes Convert.DBNull, which is DBNull.Value, into the TotTranIncome cell. This is
            ''' the only way to clear a value-type column through the typed API, because a typed
            ''' setter cannot take Nothing as "no value". For example, after this call,
            ''' IsTotTranIncomeNull returns True.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetTotTranIncomeNull()
                Me(Me.tablepLorvoVexPositionTrnSelectSumGains.TotTranIncomeColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Same null test as IsTotTranIncomeNull, applied to the TotTranGains column. Each
            ''' nullable column gets its own Is/Set pair, so renaming a column means changing both
            ''' members and every caller of them.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsTotTranGainsNull() As Boolean
                Return Me.IsNull(Me.tablepLorvoVexPositionTrnSelectSumGains.TotTranGainsColumn)
            End Function
            
            ''' <summary>
            ''' Marks TotTranGains as DBNull. Like any cell write on a DataRow, this goes through
            ''' the table's column-change handling, so handlers attached to the table see the
            ''' change.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetTotTranGainsNull()
                Me(Me.tablepLorvoVexPositionTrnSelectSumGains.TotTranGainsColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Reports whether TotExpenses is DBNull. Rows filled from a database query keep DBNull
            ''' for SQL NULL, so a True here usually means the source returned NULL for that total.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsTotExpensesNull() As Boolean
                Return Me.IsNull(Me.tablepLorvoVexPositionTrnSelectSumGains.TotExpensesColumn)
            End Function
            
            ''' <summary>
            ''' Clears TotExpenses to DBNull. A later typed read of this column throws until a real
            ''' value is written again.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetTotExpensesNull()
                Me(Me.tablepLorvoVexPositionTrnSelectSumGains.TotExpensesColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' DBNull test for TotTranFxGnL. It looks the column up through the cached table field
            ''' rather than by name, so no string lookup is done on each call.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsTotTranFxGnLNull() As Boolean
                Return Me.IsNull(Me.tablepLorvoVexPositionTrnSelectSumGains.TotTranFxGnLColumn)
            End Function
            
            ''' <summary>
            ''' Sets TotTranFxGnL to DBNull. The pattern is the same as the other Set...Null
            ''' methods: assign Convert.DBNull through the row indexer keyed by the column object.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetTotTranFxGnLNull()
                Me(Me.tablepLorvoVexPositionTrnSelectSumGains.TotTranFxGnLColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Tests TotTranAmortAccre for DBNull. This is the last nullable column of this row
            ''' class that has a test shown here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsTotTranAmortAccreNull() As Boolean
                Return Me.IsNull(Me.tablepLorvoVexPositionTrnSelectSumGains.TotTranAmortAccreColumn)
            End Function
            
            ''' <summary>
            ''' Writes DBNull to TotTranAmortAccre. Pair this with IsTotTranAmortAccreNull when
            ''' copying rows, so a missing total stays missing and does not become zero.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetTotTranAmortAccreNull()
                Me(Me.tablepLorvoVexPositionTrnSelectSumGains.TotTranAmortAccreColumn) = Global.System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class pLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Typed reference to the owning table, set once in the constructor. Every property
            ''' below reads its column objects from here, so it must be non-Nothing before any
            ''' property is used.
            ''' </summary>
            Private tablepLorvoVexDailyTrialBalanceMstSelectByRptGrp2ID As pLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDDataTable
            
            ''' <summary>
            ''' Friend, so only code in this assembly, normally the typed table's row factory, can
            ''' create rows. The builder ties the new row to its table before the cast below runs.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                ' The base DataRow constructor must run first: it attaches the row to the table
                ' that Me.Table returns on the next line.
                MyBase.New(rb)
                ' Casts the generic Table to the typed table class. If the builder came from a
                ' table of another type, this cast throws and no row is created.
                Me.tablepLorvoVexDailyTrialBalanceMstSelectByRptGrp2ID = CType(Me.Table,pLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDDataTable)
            End Sub
            
            ''' <summary>
            ''' TBDate has no DBNull guard. If the cell is DBNull, the CType to Date fails with a
            ''' plain InvalidCastException rather than a StrongTypingException, so this column is
            ''' expected to always hold a value.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TBDate() As Date
                Get
                    Return CType(Me(Me.tablepLorvoVexDailyTrialBalanceMstSelectByRptGrp2ID.TBDateColumn),Date)
                End Get
                Set
                    ' Assigns the boxed Date into the cell. The DataTable checks it against the
                    ' column's DataType and constraints on write, not this property.
                    Me(Me.tablepLorvoVexDailyTrialBalanceMstSelectByRptGrp2ID.TBDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' GLCode is read with a plain CType to String and has no null wrapper, unlike TotAmt
            ''' below. Any conversion failure reaches the caller as the runtime's own exception.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property GLCode() As String
                Get
                    Return CType(Me(Me.tablepLorvoVexDailyTrialBalanceMstSelectByRptGrp2ID.GLCodeColumn),String)
                End Get
                Set
                    Me(Me.tablepLorvoVexDailyTrialBalanceMstSelectByRptGrp2ID.GLCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' qFundCode follows the same unguarded String pattern. The same property name appears
            ''' in other row classes here, each bound to its own table's column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qFundCode() As String
                Get
                    Return CType(Me(Me.tablepLorvoVexDailyTrialBalanceMstSelectByRptGrp2ID.qFundCodeColumn),String)
                End Get
                Set
                    Me(Me.tablepLorvoVexDailyTrialBalanceMstSelectByRptGrp2ID.qFundCodeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qCurrencyCode() As String
                Get
                    Return CType(Me(Me.tablepLorvoVexDailyTrialBalanceMstSelectByRptGrp2ID.qCurrencyCodeColumn),String)
                End Get
                Set
                    Me(Me.tablepLorvoVexDailyTrialBalanceMstSelectByRptGrp2ID.qCurrencyCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ShortGL is a separate column from GLCode. The two are read and written
            ''' independently, and nothing here keeps them consistent.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ShortGL() As String
                Get
                    Return CType(Me(Me.tablepLorvoVexDailyTrialBalanceMstSelectByRptGrp2ID.ShortGLColumn),String)
                End Get
                Set
                    Me(Me.tablepLorvoVexDailyTrialBalanceMstSelectByRptGrp2ID.ShortGLColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qAssetAccType() As String
                Get
                    Return CType(Me(Me.tablepLorvoVexDailyTrialBalanceMstSelectByRptGrp2ID.qAssetAccTypeColumn),String)
                End Get
                Set
                    Me(Me.tablepLorvoVexDailyTrialBalanceMstSelectByRptGrp2ID.qAssetAccTypeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' DebitAmt and CreditAmt are typed Decimal, so the cell value is converted exactly,
            ''' without binary floating-point rounding. For example, 100.10 stays 100.10.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DebitAmt() As Decimal
                Get
                    Return CType(Me(Me.tablepLorvoVexDailyTrialBalanceMstSelectByRptGrp2ID.DebitAmtColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepLorvoVexDailyTrialBalanceMstSelectByRptGrp2ID.DebitAmtColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' CreditAmt has no Is/Set null pair, so callers have no typed way to clear it. The
            ''' getter assumes a value is present.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CreditAmt() As Decimal
                Get
                    Return CType(Me(Me.tablepLorvoVexDailyTrialBalanceMstSelectByRptGrp2ID.CreditAmtColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepLorvoVexDailyTrialBalanceMstSelectByRptGrp2ID.CreditAmtColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BCC() As String
                Get
                    Return CType(Me(Me.tablepLorvoVexDailyTrialBalanceMstSelectByRptGrp2ID.BCCColumn),String)
                End Get
                Set
                    Me(Me.tablepLorvoVexDailyTrialBalanceMstSelectByRptGrp2ID.BCCColumn) = value
                End Set
            End Property
            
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
            ''' TotAmt is the one nullable column of this row class. Its getter turns a DBNull read
            ''' into a StrongTypingException that names the column and table. For example, a cell
            ''' holding 250.75 returns 250.75D, while a DBNull cell throws, so call IsTotAmtNull
            ''' first.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TotAmt() As Decimal
                Get
                    ' The Try covers only the cast. Row-state errors raised by the indexer itself,
                    ' such as reading a deleted row, are not InvalidCastException and pass through
                    ' unchanged.
                    Try 
                        Return CType(Me(Me.tablepLorvoVexDailyTrialBalanceMstSelectByRptGrp2ID.TotAmtColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        ' Wraps the original InvalidCastException as the inner exception, so the
                        ' underlying conversion failure stays available for diagnosis.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'TotAmt' in table 'pLorvoVexDailyTrialBalanceMstSelectByRptGrp2ID'"& _ 
                                " is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Writes a Decimal. To store "no total", use SetTotAmtNull instead, because a
                    ' Decimal setter cannot express DBNull.
                    Me(Me.tablepLorvoVexDailyTrialBalanceMstSelectByRptGrp2ID.TotAmtColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Guard for the TotAmt getter: if this returns False, the getter's CType is not
            ''' converting DBNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsTotAmtNull() As Boolean
                Return Me.IsNull(Me.tablepLorvoVexDailyTrialBalanceMstSelectByRptGrp2ID.TotAmtColumn)
            End Function
            
            ''' <summary>
            ''' Stores DBNull in TotAmt. Afterwards, reading TotAmt throws StrongTypingException
            ''' until a value is assigned again.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetTotAmtNull()
                Me(Me.tablepLorvoVexDailyTrialBalanceMstSelectByRptGrp2ID.TotAmtColumn) = Global.System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class sp_SYSAccCheckingToolRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Cached typed table for sp_SYSAccCheckingTool rows. No typed column properties are
            ''' declared in this class, so callers read its cells through the base DataRow indexer.
            ''' </summary>
            Private tablesp_SYSAccCheckingTool As sp_SYSAccCheckingToolDataTable
            
            ''' <summary>
            ''' Same construction sequence as the other row classes: the base constructor binds the
            ''' row, then the typed table is cached.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
                Me.tablesp_SYSAccCheckingTool = CType(Me.Table,sp_SYSAccCheckingToolDataTable)
            End Sub
            
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class pLorvoVexDailyTrialBalanceMstEOYRollingRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Holds the typed EOY rolling table. It is set only in the constructor, and no member
            ''' here replaces it.
            ''' </summary>
            Private tablepLorvoVexDailyTrialBalanceMstEOYRolling As pLorvoVexDailyTrialBalanceMstEOYRollingDataTable
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
                ' This keeps the typed table so that members reading
                ' pLorvoVexDailyTrialBalanceMstEOYRolling columns avoid a cast on each access.
                Me.tablepLorvoVexDailyTrialBalanceMstEOYRolling = CType(Me.Table,pLorvoVexDailyTrialBalanceMstEOYRollingDataTable)
            End Sub
            
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Reference to the settlement bank-amount table. This row class declares no column
            ''' properties, so the field serves members that read that table's columns.
            ''' </summary>
            Private tablepLorvoVexSettlementTrnUpdateBnkAmtBySettleID As pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDDataTable
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
                ' The row is bound to pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDDataTable at
                ' construction. The cast throws if the builder belongs to another table type.
                Me.tablepLorvoVexSettlementTrnUpdateBnkAmtBySettleID = CType(Me.Table,pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDDataTable)
            End Sub
            
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Cached typed table for the distinct-fund history query. Its single property,
            ''' qFundCode, reads through it.
            ''' </summary>
            Private tablepLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStock As pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockDataTable
            
            ''' <summary>
            ''' Creates a row for the distinct-fund table. Rows are expected to come from that
            ''' table's factory, not from direct construction.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
                Me.tablepLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStock = CType(Me.Table,pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockDataTable)
            End Sub
            
            ''' <summary>
            ''' Only column exposed for this row type. The getter has no DBNull wrapper, so a null
            ''' fund code surfaces as a raw cast failure.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qFundCode() As String
                Get
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStock.qFundCodeColumn),String)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStock.qFundCodeColumn) = value
                End Set
            End Property
            
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class pLorvoVexPositionTrnCheckTranRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Typed table for the transaction check query. This class exposes the most columns
            ''' here and shows both guarded and unguarded getters.
            ''' </summary>
            Private tablepLorvoVexPositionTrnCheckTran As pLorvoVexPositionTrnCheckTranDataTable
            
            ''' <summary>
            ''' Builds and binds a check-transaction row. The cast must succeed before any of the
            ''' many properties below can find their columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
                Me.tablepLorvoVexPositionTrnCheckTran = CType(Me.Table,pLorvoVexPositionTrnCheckTranDataTable)
            End Sub
            
            ''' <summary>
            ''' Perc is nullable and returns a Double. A DBNull cell raises StrongTypingException,
            ''' while a stored value such as 12.5 returns 12.5 after conversion to Double.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Perc() As Double
                Get
                    ' Only InvalidCastException is caught and rewrapped. Other exceptions from the
                    ' indexer propagate as they are.
                    Try 
                        Return CType(Me(Me.tablepLorvoVexPositionTrnCheckTran.PercColumn),Double)
                    Catch e As Global.System.InvalidCastException
                        ' The message names column Perc and table pLorvoVexPositionTrnCheckTran,
                        ' so the failing cell can be identified from the exception alone.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Perc' in table 'pLorvoVexPositionTrnCheckTran' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionTrnCheckTran.PercColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' qEventTrxID is read as String without a null guard, so every row is assumed to carry
            ''' a transaction ID.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qEventTrxID() As String
                Get
                    Return CType(Me(Me.tablepLorvoVexPositionTrnCheckTran.qEventTrxIDColumn),String)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionTrnCheckTran.qEventTrxIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' qTrnCode, qProductType and SettCurrency share the plain String pattern: a direct
            ''' cast with no DBNull handling.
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
            ''' Remarks is also unguarded, so a DBNull remark fails on read instead of returning an
            ''' empty string.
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
            ''' TradeDate, AccDate and KeyInDate are separate Date columns. Nothing in this class
            ''' orders or checks them against each other.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TradeDate() As Date
                Get
                    Return CType(Me(Me.tablepLorvoVexPositionTrnCheckTran.TradeDateColumn),Date)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionTrnCheckTran.TradeDateColumn) = value
                End Set
            End Property
            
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
            ''' TranPrice is a Double with no null guard, unlike Marketprice below, so only the
            ''' market fields are treated as optional.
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
            ''' qFundCode for this table, independent of the same-named properties on the other row
            ''' classes.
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
            ''' UnitFaceValue is Decimal while TranPrice and Marketprice are Double. Arithmetic that
            ''' mixes them in VB needs a conversion, which can lose precision.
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
            ''' Marketprice is nullable. Check IsMarketpriceNull first, or handle
            ''' StrongTypingException, when a row may have no market price.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Marketprice() As Double
                Get
                    Try 
                        Return CType(Me(Me.tablepLorvoVexPositionTrnCheckTran.MarketpriceColumn),Double)
                    Catch e As Global.System.InvalidCastException
                        ' The message text is split across two literals joined with &, so the full
                        ' text still reads "...is DBNull."
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Marketprice' in table 'pLorvoVexPositionTrnCheckTran' is DBNul"& _ 
                                "l.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionTrnCheckTran.MarketpriceColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' CloseCycle is an Integer column that may be DBNull. CType to Integer fails on
            ''' DBNull, and that failure is turned into a StrongTypingException here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CloseCycle() As Integer
                Get
                    Try 
                        Return CType(Me(Me.tablepLorvoVexPositionTrnCheckTran.CloseCycleColumn),Integer)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'CloseCycle' in table 'pLorvoVexPositionTrnCheckTran' is DBN"& _ 
                                "ull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionTrnCheckTran.CloseCycleColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Marketvalue is nullable and guarded like Marketprice. The getter converts the stored
            ''' cell to Double.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Marketvalue() As Double
                Get
                    Try 
                        Return CType(Me(Me.tablepLorvoVexPositionTrnCheckTran.MarketvalueColumn),Double)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Marketvalue' in table 'pLorvoVexPositionTrnCheckTran' is DBNu"& _ 
                                "ll.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionTrnCheckTran.MarketvalueColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' SCNetProceed is Decimal and unguarded, so it is assumed present on every row that is
            ''' read.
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
            ''' KeyInDate has no null guard. A DBNull cell causes an InvalidCastException from the
            ''' cast.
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
            ''' Test for Perc before reading it. It returns True exactly when the Perc getter would
            ''' find DBNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsPercNull() As Boolean
                Return Me.IsNull(Me.tablepLorvoVexPositionTrnCheckTran.PercColumn)
            End Function
            
            ''' <summary>
            ''' Clears Perc to DBNull. The Perc setter cannot do this because it accepts only a
            ''' Double.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetPercNull()
                Me(Me.tablepLorvoVexPositionTrnCheckTran.PercColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Null test for Marketprice, paired with SetMarketpriceNull below.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsMarketpriceNull() As Boolean
                Return Me.IsNull(Me.tablepLorvoVexPositionTrnCheckTran.MarketpriceColumn)
            End Function
            
            ''' <summary>
            ''' Stores DBNull in Marketprice so the row records "no market price" rather than zero.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetMarketpriceNull()
                Me(Me.tablepLorvoVexPositionTrnCheckTran.MarketpriceColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Reports whether CloseCycle is DBNull, which lets callers tell a missing cycle apart
            ''' from a cycle value of 0.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsCloseCycleNull() As Boolean
                Return Me.IsNull(Me.tablepLorvoVexPositionTrnCheckTran.CloseCycleColumn)
            End Function
            
            ''' <summary>
            ''' Sets CloseCycle to DBNull. After this, reading CloseCycle throws until it is
            ''' assigned an Integer.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetCloseCycleNull()
                Me(Me.tablepLorvoVexPositionTrnCheckTran.CloseCycleColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Null test for Marketvalue, used to avoid the StrongTypingException in its getter.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsMarketvalueNull() As Boolean
                Return Me.IsNull(Me.tablepLorvoVexPositionTrnCheckTran.MarketvalueColumn)
            End Function
            
            ''' <summary>
            ''' Clears Marketvalue to DBNull. Like every cell write, this changes the row's state in
            ''' its table.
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
        Partial Public Class sp_CheckInvalidTran_PriceThresHoldRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Row constructor for the price-threshold check table. It follows the same
            ''' bind-then-cache order as the other constructors.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
                ' Stores the typed table in tablesp_CheckInvalidTran_PriceThresHold. The qFundCode
                ' property below depends on this assignment.
                Me.tablesp_CheckInvalidTran_PriceThresHold = CType(Me.Table,sp_CheckInvalidTran_PriceThresHoldDataTable)
            End Sub
            
            ''' <summary>
            ''' qFundCode for the price-threshold rows. It has no DBNull handling, so the fund code
            ''' must be present when read.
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
            
        End Class
        
    End Class
    
End Namespace
