Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_MelbeVel
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class pLorvoVexPositionTrnLookUpRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' The DebuggerNonUserCode attribute on each member here tells the debugger to treat
            ''' the accessor as non-user code. Under Just My Code, stepping passes over it and the
            ''' debugger does not stop inside it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TradeDate() As Date
                Get
                    ' TradeDate has no null check and no SetTradeDateNull. A DBNull makes this
                    ' cast throw InvalidCastException, and since Date cannot carry DBNull, this
                    ' class offers no way to clear the column.
                    Return CType(Me(Me.tablepLorvoVexPositionTrnLookUp.TradeDateColumn),Date)
                End Get
                Set
                    ' The write goes through the column's rules, so a ReadOnly column raises
                    ' ReadOnlyException here. For a row already in its table, the write also
                    ' raises ColumnChanging and ColumnChanged and moves an Unchanged row to
                    ' Modified.
                    Me(Me.tablepLorvoVexPositionTrnLookUp.TradeDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' MaturityDate and TradeDate are separate columns with separate accessors. Neither
            ''' accessor compares the two dates or checks their order.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MaturityDate() As Date
                Get
                    ' Same rule as TradeDate: a DBNull MaturityDate throws InvalidCastException,
                    ' and the setter always stores a real Date.
                    Return CType(Me(Me.tablepLorvoVexPositionTrnLookUp.MaturityDateColumn),Date)
                End Get
                Set
                    ' Between BeginEdit and EndEdit, this assignment goes to the row's proposed
                    ' version and becomes current only at EndEdit. Outside an edit, it takes
                    ' effect at once.
                    Me(Me.tablepLorvoVexPositionTrnLookUp.MaturityDateColumn) = value
                End Set
            End Property
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class pLorvoVexDailyTrialBalanceMstGetRetainProfitRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Typed table that owns this row. It is assigned only in the constructor below, and
            ''' every getter, setter and IsNull helper in this class reaches its column object
            ''' through it rather than looking a column up by name.
            ''' </summary>
            Private tablepLorvoVexDailyTrialBalanceMstGetRetainProfit As pLorvoVexDailyTrialBalanceMstGetRetainProfitDataTable
            
            ''' <summary>
            ''' DataRowBuilder has no public constructor, so this constructor is reached when the
            ''' table creates rows through NewRow or while loading data, never by New from outside
            ''' code.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                ' Visual Basic requires this call to be the first statement. It binds the row to
                ' the builder's table, which is what makes the Me.Table read in the next statement
                ' valid.
                MyBase.New(rb)
                ' Rows can be created only through a DataRowBuilder from inside this assembly.
                ' Caching the typed table here spares each property a cast on every access. The
                ' cast throws InvalidCastException if the row belongs to any other table type.
                Me.tablepLorvoVexDailyTrialBalanceMstGetRetainProfit = CType(Me.Table,pLorvoVexDailyTrialBalanceMstGetRetainProfitDataTable)
            End Sub
            
            ''' <summary>
            ''' This TBDate and the TBDate of v_LorvoVexDailyTBMstRow are columns of different
            ''' tables. Writing one never changes the other.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TBDate() As Date
                Get
                    ' TBDate here has no Try block and no null check. A DBNull becomes
                    ' InvalidCastException from the cast.
                    Return CType(Me(Me.tablepLorvoVexDailyTrialBalanceMstGetRetainProfit.TBDateColumn),Date)
                End Get
                Set
                    ' For a row that is in its table, each TBDate assignment raises the table's
                    ' column change events. Handlers therefore see this column change on its own,
                    ' not together with the other columns.
                    Me(Me.tablepLorvoVexDailyTrialBalanceMstGetRetainProfit.TBDateColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qFundCode() As String
                Get
                    ' qFundCode and qCurrencyCode are read without a null check. DBNull throws
                    ' InvalidCastException instead of giving Nothing or an empty string.
                    Return CType(Me(Me.tablepLorvoVexDailyTrialBalanceMstGetRetainProfit.qFundCodeColumn),String)
                End Get
                Set
                    ' The code is stored exactly as passed. The row does no trimming, case change
                    ' or validation, so any later lookup by fund code compares against the raw
                    ' text written here.
                    Me(Me.tablepLorvoVexDailyTrialBalanceMstGetRetainProfit.qFundCodeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qCurrencyCode() As String
                Get
                    Return CType(Me(Me.tablepLorvoVexDailyTrialBalanceMstGetRetainProfit.qCurrencyCodeColumn),String)
                End Get
                Set
                    ' qFundCode and qCurrencyCode are set independently. Changing both takes two
                    ' assignments, and each raises its own change events.
                    Me(Me.tablepLorvoVexDailyTrialBalanceMstGetRetainProfit.qCurrencyCodeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DebitAmt() As Decimal
                Get
                    ' A DBNull in DebitAmt makes this cast throw InvalidCastException. The catch
                    ' rethrows it as StrongTypingException and keeps the cast error as the inner
                    ' exception. Callers should test IsDebitAmtNull before reading.
                    Try 
                        ' Only InvalidCastException is caught. Reading a deleted row throws
                        ' DeletedRowInaccessibleException from the indexer, and that exception,
                        ' like any other non-cast error, passes through unwrapped.
                        Return CType(Me(Me.tablepLorvoVexDailyTrialBalanceMstGetRetainProfit.DebitAmtColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        ' The new exception names the column and the table in its message and
                        ' keeps e as InnerException, so the cast failure underneath stays visible
                        ' in a stack trace or log.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'DebitAmt' in table 'pLorvoVexDailyTrialBalanceMstGetRetainProfit'"& _ 
                                " is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Assigning a Decimal always stores a value, never DBNull. A zero amount and a
                    ' missing amount stay distinct only through SetDebitAmtNull and
                    ' IsDebitAmtNull.
                    Me(Me.tablepLorvoVexDailyTrialBalanceMstGetRetainProfit.DebitAmtColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CreditAmt() As Decimal
                Get
                    ' CreditAmt follows the same rule as DebitAmt. Reading it while it holds
                    ' DBNull throws StrongTypingException, so test IsCreditAmtNull first.
                    Try 
                        ' Unboxing returns the stored Decimal unchanged, scale included, so a
                        ' stored 250.00 reads back as 250.00.
                        Return CType(Me(Me.tablepLorvoVexDailyTrialBalanceMstGetRetainProfit.CreditAmtColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        ' The message names CreditAmt and this table, so a log shows which empty
                        ' column stopped the read.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'CreditAmt' in table 'pLorvoVexDailyTrialBalanceMstGetRetainProfit'"& _ 
                                " is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Worked example: after CreditAmt = 250D, IsCreditAmtNull returns False and
                    ' the getter returns 250. After SetCreditAmtNull, IsCreditAmtNull returns True
                    ' and the getter throws. A later CreditAmt = 0D makes it readable again with
                    ' the value 0.
                    Me(Me.tablepLorvoVexDailyTrialBalanceMstGetRetainProfit.CreditAmtColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TBType() As String
                Get
                    ' TBType may be DBNull in this row, unlike TBType in v_LorvoVexDailyTBMstRow,
                    ' which has no null check. A null here is reported as StrongTypingException;
                    ' it is never returned as Nothing or an empty string.
                    Try 
                        Return CType(Me(Me.tablepLorvoVexDailyTrialBalanceMstGetRetainProfit.TBTypeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'TBType' in table 'pLorvoVexDailyTrialBalanceMstGetRetainProfit'"& _ 
                                " is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepLorvoVexDailyTrialBalanceMstGetRetainProfit.TBTypeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsDebitAmtNull() As Boolean
                ' This tests the row's current value of DebitAmt. Use it as the guard before
                ' calling the DebitAmt getter.
                Return Me.IsNull(Me.tablepLorvoVexDailyTrialBalanceMstGetRetainProfit.DebitAmtColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetDebitAmtNull()
                ' After this, IsDebitAmtNull returns True and the DebitAmt getter throws.
                ' Assigning DebitAmt any value, even zero, clears the null again.
                Me(Me.tablepLorvoVexDailyTrialBalanceMstGetRetainProfit.DebitAmtColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsCreditAmtNull() As Boolean
                ' Typical guarded read: If(row.IsCreditAmtNull, 0D, row.CreditAmt). Whether a
                ' missing credit should count as zero is the caller's choice, because the row
                ' itself never substitutes a value.
                Return Me.IsNull(Me.tablepLorvoVexDailyTrialBalanceMstGetRetainProfit.CreditAmtColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetCreditAmtNull()
                ' Same as SetDebitAmtNull. Once CreditAmt is DBNull, only a new assignment makes
                ' the getter usable again.
                Me(Me.tablepLorvoVexDailyTrialBalanceMstGetRetainProfit.CreditAmtColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsTBTypeNull() As Boolean
                ' Test this before any branch on TBType. A row whose TBType is DBNull cannot reach
                ' a comparison on TBType without first throwing from the getter.
                Return Me.IsNull(Me.tablepLorvoVexDailyTrialBalanceMstGetRetainProfit.TBTypeColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetTBTypeNull()
                ' After this, the TBType getter throws until a string is assigned.
                Me(Me.tablepLorvoVexDailyTrialBalanceMstGetRetainProfit.TBTypeColumn) = Global.System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class v_LorvoVexDailyTBMstRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Owning typed table, set once in the constructor. Every accessor and every IsNull and
            ''' SetNull helper in this class reads its column through this field.
            ''' </summary>
            Private tablev_LorvoVexDailyTBMst As v_LorvoVexDailyTBMstDataTable
            
            ''' <summary>
            ''' As with the other row types, this constructor runs only with a DataRowBuilder, which
            ''' outside code cannot create, so these rows come from the table's NewRow or from
            ''' loading data.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                ' This call must stay first because it sets Me.Table, and the cast in the next
                ' statement reads Me.Table to fill the cached field.
                MyBase.New(rb)
                ' The typed table is cached once, as in the retained-profit row. Every column
                ' accessor below depends on this field, and the cast fails unless the row was
                ' built by a v_LorvoVexDailyTBMstDataTable.
                Me.tablev_LorvoVexDailyTBMst = CType(Me.Table,v_LorvoVexDailyTBMstDataTable)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TBDate() As Date
                Get
                    ' The stored Date is returned as is, with any time-of-day part kept. A caller
                    ' comparing against a date-only value must take .Date itself.
                    Return CType(Me(Me.tablev_LorvoVexDailyTBMst.TBDateColumn),Date)
                End Get
                Set
                    ' A Date is boxed and stored. If the row is in a table, its RowState moves
                    ' from Unchanged to Modified.
                    Me(Me.tablev_LorvoVexDailyTBMst.TBDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' GLCode, qFundCode, qCurrencyCode, ShortGL, the report-group IDs and descriptions,
            ''' TBType and Description have no null check in this view. A DBNull in any of them
            ''' throws InvalidCastException rather than returning Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property GLCode() As String
                Get
                    ' This class has no IsGLCodeNull. A caller that must tolerate DBNull here has
                    ' to use the base DataRow.IsNull for this column before calling the getter.
                    Return CType(Me(Me.tablev_LorvoVexDailyTBMst.GLCodeColumn),String)
                End Get
                Set
                    ' Changing GLCode does not touch ShortGL or Description. Each is a separate
                    ' column, so keeping related fields in step is up to the caller.
                    Me(Me.tablev_LorvoVexDailyTBMst.GLCodeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qFundCode() As String
                Get
                    Return CType(Me(Me.tablev_LorvoVexDailyTBMst.qFundCodeColumn),String)
                End Get
                Set
                    Me(Me.tablev_LorvoVexDailyTBMst.qFundCodeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qCurrencyCode() As String
                Get
                    Return CType(Me(Me.tablev_LorvoVexDailyTBMst.qCurrencyCodeColumn),String)
                End Get
                Set
                    Me(Me.tablev_LorvoVexDailyTBMst.qCurrencyCodeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ShortGL() As String
                Get
                    ' ShortGL is read from its own column and is not derived from GLCode by this
                    ' row, so the two hold whatever was last stored in each.
                    Return CType(Me(Me.tablev_LorvoVexDailyTBMst.ShortGLColumn),String)
                End Get
                Set
                    Me(Me.tablev_LorvoVexDailyTBMst.ShortGLColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DebitAmt() As Decimal
                Get
                    ' Unlike in the retained-profit row, DebitAmt and CreditAmt here have no
                    ' IsNull pair and no catch. A DBNull value reaches the caller as a plain
                    ' InvalidCastException.
                    Return CType(Me(Me.tablev_LorvoVexDailyTBMst.DebitAmtColumn),Decimal)
                End Get
                Set
                    ' The setter adds no sign or range check. A negative debit is stored like any
                    ' other Decimal.
                    Me(Me.tablev_LorvoVexDailyTBMst.DebitAmtColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CreditAmt() As Decimal
                Get
                    ' Code that wraps reads of this row in a handler for StrongTypingException
                    ' alone will not catch a DBNull CreditAmt or DebitAmt here, because those fail
                    ' with InvalidCastException.
                    Return CType(Me(Me.tablev_LorvoVexDailyTBMst.CreditAmtColumn),Decimal)
                End Get
                Set
                    ' Writing DebitAmt or CreditAmt leaves SumDRCR unchanged. This row never
                    ' recomputes SumDRCR from the two amounts.
                    Me(Me.tablev_LorvoVexDailyTBMst.CreditAmtColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SumDRCR() As Decimal
                Get
                    ' SumDRCR is the one amount in this row that may be DBNull. Test IsSumDRCRNull
                    ' first, because a null throws StrongTypingException instead of reading as
                    ' zero.
                    Try 
                        ' Worked example: with SumDRCR set to DBNull, IsSumDRCRNull returns True
                        ' and this cast fails into the catch. With 0D stored, IsSumDRCRNull
                        ' returns False and the getter returns 0.
                        Return CType(Me(Me.tablev_LorvoVexDailyTBMst.SumDRCRColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'SumDRCR' in table 'v_LorvoVexDailyTBMst' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The value is stored without comparison to DebitAmt or CreditAmt, so SumDRCR
                    ' holds whatever the caller or the data load last put there.
                    Me(Me.tablev_LorvoVexDailyTBMst.SumDRCRColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qRptGrpID() As String
                Get
                    ' Each report-group level keeps its ID and its description in two separate
                    ' columns, and this class keeps no link between them.
                    Return CType(Me(Me.tablev_LorvoVexDailyTBMst.qRptGrpIDColumn),String)
                End Get
                Set
                    ' Setting qRptGrpID leaves RptGrpDesc as it was, so the pair can disagree
                    ' until both have been written.
                    Me(Me.tablev_LorvoVexDailyTBMst.qRptGrpIDColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property RptGrpDesc() As String
                Get
                    Return CType(Me(Me.tablev_LorvoVexDailyTBMst.RptGrpDescColumn),String)
                End Get
                Set
                    Me(Me.tablev_LorvoVexDailyTBMst.RptGrpDescColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qRptGrp1ID() As String
                Get
                    ' qRptGrp1ID and qRptGrp2ID behave like qRptGrpID: a plain string read with no
                    ' null guard, with the matching description kept in its own column.
                    Return CType(Me(Me.tablev_LorvoVexDailyTBMst.qRptGrp1IDColumn),String)
                End Get
                Set
                    Me(Me.tablev_LorvoVexDailyTBMst.qRptGrp1IDColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property RptGrp1Desc() As String
                Get
                    Return CType(Me(Me.tablev_LorvoVexDailyTBMst.RptGrp1DescColumn),String)
                End Get
                Set
                    Me(Me.tablev_LorvoVexDailyTBMst.RptGrp1DescColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qRptGrp2ID() As String
                Get
                    Return CType(Me(Me.tablev_LorvoVexDailyTBMst.qRptGrp2IDColumn),String)
                End Get
                Set
                    ' Like the other group-ID setters, this writes one column only. RptGrp2Desc
                    ' must be updated separately if it should match.
                    Me(Me.tablev_LorvoVexDailyTBMst.qRptGrp2IDColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property RptGrp2Desc() As String
                Get
                    Return CType(Me(Me.tablev_LorvoVexDailyTBMst.RptGrp2DescColumn),String)
                End Get
                Set
                    Me(Me.tablev_LorvoVexDailyTBMst.RptGrp2DescColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TBType() As String
                Get
                    ' On DBNull, TBType here throws InvalidCastException, while the
                    ' retained-profit row wraps the same case in StrongTypingException. Code
                    ' shared by both row types must handle both exceptions.
                    Return CType(Me(Me.tablev_LorvoVexDailyTBMst.TBTypeColumn),String)
                End Get
                Set
                    Me(Me.tablev_LorvoVexDailyTBMst.TBTypeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Description() As String
                Get
                    Return CType(Me(Me.tablev_LorvoVexDailyTBMst.DescriptionColumn),String)
                End Get
                Set
                    ' Description is a column of its own, separate from FundDesc and the
                    ' report-group descriptions. Writing it changes none of those.
                    Me(Me.tablev_LorvoVexDailyTBMst.DescriptionColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ValuationGL() As Boolean
                Get
                    ' ValuationGL has no null check and no SetValuationGLNull. A DBNull would
                    ' surface as InvalidCastException, and the Boolean setter can only store True
                    ' or False.
                    Return CType(Me(Me.tablev_LorvoVexDailyTBMst.ValuationGLColumn),Boolean)
                End Get
                Set
                    Me(Me.tablev_LorvoVexDailyTBMst.ValuationGLColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UTFlag() As Short
                Get
                    ' UTFlag may be DBNull, but CashFlag below may not. Reading UTFlag while it is
                    ' null throws StrongTypingException, so test IsUTFlagNull first.
                    Try 
                        ' CType unboxes a stored Short and can also convert other numeric values.
                        ' A value outside the Short range raises OverflowException, which this
                        ' catch does not wrap.
                        Return CType(Me(Me.tablev_LorvoVexDailyTBMst.UTFlagColumn),Short)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'UTFlag' in table 'v_LorvoVexDailyTBMst' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The Short parameter keeps any stored flag within -32768 to 32767. This
                    ' setter adds no narrower range check.
                    Me(Me.tablev_LorvoVexDailyTBMst.UTFlagColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FundCurrency() As String
                Get
                    ' FundCurrency, qManagerCode, FundDesc and FundName are the string columns of
                    ' this row that may be DBNull. Each getter throws StrongTypingException on a
                    ' null, so pair every read with its IsNull check.
                    Try 
                        Return CType(Me(Me.tablev_LorvoVexDailyTBMst.FundCurrencyColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'FundCurrency' in table 'v_LorvoVexDailyTBMst' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Assigning a string replaces any DBNull, so IsFundCurrencyNull returns False
                    ' afterwards.
                    Me(Me.tablev_LorvoVexDailyTBMst.FundCurrencyColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qManagerCode() As String
                Get
                    Try 
                        ' Worked example: for a row whose qManagerCode is DBNull,
                        ' IsqManagerCodeNull returns True and this cast fails into the catch.
                        ' After a code is assigned, IsqManagerCodeNull returns False and the
                        ' getter returns that code.
                        Return CType(Me(Me.tablev_LorvoVexDailyTBMst.qManagerCodeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qManagerCode' in table 'v_LorvoVexDailyTBMst' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablev_LorvoVexDailyTBMst.qManagerCodeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FundDesc() As String
                Get
                    Try 
                        ' FundDesc and FundName have separate null states, so one can be DBNull
                        ' while the other holds text. Check each one before reading it.
                        Return CType(Me(Me.tablev_LorvoVexDailyTBMst.FundDescColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'FundDesc' in table 'v_LorvoVexDailyTBMst' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablev_LorvoVexDailyTBMst.FundDescColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FundName() As String
                Get
                    Try 
                        Return CType(Me(Me.tablev_LorvoVexDailyTBMst.FundNameColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'FundName' in table 'v_LorvoVexDailyTBMst' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablev_LorvoVexDailyTBMst.FundNameColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property NAV() As Decimal
                Get
                    ' NAV may be DBNull. A missing NAV throws StrongTypingException rather than
                    ' yielding zero, so test IsNAVNull before using it in any sum.
                    Try 
                        ' Worked example: a stored NAV of 1000000.50 reads back unchanged. After
                        ' SetNAVNull, IsNAVNull returns True and this cast fails into the catch
                        ' below.
                        Return CType(Me(Me.tablev_LorvoVexDailyTBMst.NAVColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'NAV' in table 'v_LorvoVexDailyTBMst' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' NAV is stored on its own. No other amount column is recalculated when it
                    ' changes.
                    Me(Me.tablev_LorvoVexDailyTBMst.NAVColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CashFlag() As Short
                Get
                    ' CashFlag has no null check and no SetCashFlagNull. A DBNull here surfaces as
                    ' InvalidCastException from the cast.
                    Return CType(Me(Me.tablev_LorvoVexDailyTBMst.CashFlagColumn),Short)
                End Get
                Set
                    Me(Me.tablev_LorvoVexDailyTBMst.CashFlagColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsSumDRCRNull() As Boolean
                ' IsNull reads the column without a cast, so it does not throw when SumDRCR holds
                ' DBNull. That makes it the probe to call before the getter.
                Return Me.IsNull(Me.tablev_LorvoVexDailyTBMst.SumDRCRColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetSumDRCRNull()
                ' After this, IsSumDRCRNull returns True and the SumDRCR getter throws until a
                ' value is set again.
                Me(Me.tablev_LorvoVexDailyTBMst.SumDRCRColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsUTFlagNull() As Boolean
                ' A stored UTFlag of 0 and a DBNull UTFlag are different states, and this method
                ' is how a caller tells them apart before calling the getter.
                Return Me.IsNull(Me.tablev_LorvoVexDailyTBMst.UTFlagColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetUTFlagNull()
                ' After this call the UTFlag getter throws StrongTypingException until a Short is
                ' assigned. Assigning 0 ends the null state like any other value.
                Me(Me.tablev_LorvoVexDailyTBMst.UTFlagColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsFundCurrencyNull() As Boolean
                ' Guarded read example: If(row.IsFundCurrencyNull, Nothing, row.FundCurrency)
                ' turns a missing currency into Nothing without an exception.
                Return Me.IsNull(Me.tablev_LorvoVexDailyTBMst.FundCurrencyColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetFundCurrencyNull()
                ' This marks only FundCurrency as absent. qCurrencyCode is a different column and
                ' keeps its value.
                Me(Me.tablev_LorvoVexDailyTBMst.FundCurrencyColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqManagerCodeNull() As Boolean
                Return Me.IsNull(Me.tablev_LorvoVexDailyTBMst.qManagerCodeColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqManagerCodeNull()
                Me(Me.tablev_LorvoVexDailyTBMst.qManagerCodeColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsFundDescNull() As Boolean
                Return Me.IsNull(Me.tablev_LorvoVexDailyTBMst.FundDescColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetFundDescNull()
                ' Clearing FundDesc leaves FundName unchanged. IsFundNameNull still reports
                ' FundName's own state.
                Me(Me.tablev_LorvoVexDailyTBMst.FundDescColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsFundNameNull() As Boolean
                Return Me.IsNull(Me.tablev_LorvoVexDailyTBMst.FundNameColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetFundNameNull()
                Me(Me.tablev_LorvoVexDailyTBMst.FundNameColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsNAVNull() As Boolean
                ' When NAV is summed across rows, this check is needed on every row. Otherwise one
                ' DBNull NAV stops the loop with StrongTypingException.
                Return Me.IsNull(Me.tablev_LorvoVexDailyTBMst.NAVColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetNAVNull()
                ' After this call the NAV getter throws until a Decimal is assigned. SumDRCR and
                ' the other amount columns are not touched.
                Me(Me.tablev_LorvoVexDailyTBMst.NAVColumn) = Global.System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Owning typed table, assigned only in the constructor. ShortGL reads and writes its
            ''' column through this field.
            ''' </summary>
            Private tablepv_LorvoVexDailyTBMstGetLstYearUnrealisedGL As pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLDataTable
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                ' The base call comes first and binds the row to its table, so the cast that
                ' follows finds Me.Table already set.
                MyBase.New(rb)
                ' The cast fails with InvalidCastException unless the row was built by a
                ' pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLDataTable.
                Me.tablepv_LorvoVexDailyTBMstGetLstYearUnrealisedGL = CType(Me.Table,pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLDataTable)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ShortGL() As String
                Get
                    ' ShortGL has no null check. A DBNull value throws InvalidCastException from
                    ' this cast.
                    Return CType(Me(Me.tablepv_LorvoVexDailyTBMstGetLstYearUnrealisedGL.ShortGLColumn),String)
                End Get
                Set
                    ' ShortGL is written as given. It is the only column this row type exposes, so
                    ' the row carries no other typed value.
                    Me(Me.tablepv_LorvoVexDailyTBMstGetLstYearUnrealisedGL.ShortGLColumn) = value
                End Set
            End Property
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class pv_LorvoVexDailyTBMstEndOfYearRolloverRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Friend, like the other row constructors. Rows of this type come from a
            ''' DataRowBuilder supplied while their table creates them.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                ' Visual Basic requires this call first, and it is also what gives Me.Table a
                ' value for the cast in the statement below.
                MyBase.New(rb)
                ' The cast fails with InvalidCastException unless the row was built by a
                ' pv_LorvoVexDailyTBMstEndOfYearRolloverDataTable.
                Me.tablepv_LorvoVexDailyTBMstEndOfYearRollover = CType(Me.Table,pv_LorvoVexDailyTBMstEndOfYearRolloverDataTable)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
