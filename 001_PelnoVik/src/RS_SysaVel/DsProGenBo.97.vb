' Typed row classes nested in the DsProGenBo DataSet give named, typed access to the columns of a
' position lookup, a retained-profit trial balance query, a daily trial balance view and two
' further trial balance queries. Each row keeps a reference to its own typed table, set in the
' constructor right after the base DataRow is built. Every property reads or writes through the
' DataRow indexer using that table's column objects. Columns that may hold DBNull get an
' IsXNull/SetXNull pair, and their getters turn the InvalidCastException from a DBNull cast into a
' StrongTypingException. Getters for the other columns let that InvalidCastException escape
' unchanged.
Option Strict Off
Option Explicit On


Namespace RS_SysaVel
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class pLorvoVexPositionTrnLookUpRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Unboxes the stored value with CType. No Try wraps the read, so a DBNull in this column
        ''' raises a bare InvalidCastException, not a StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TradeDate() As Date
            Get
                Return CType(Me(Me.tablepLorvoVexPositionTrnLookUp.TradeDateColumn),Date)
            End Get
            Set
                ' Setting goes through the DataRow indexer, which raises the table's
                ' ColumnChanging and ColumnChanged events and, for an Unchanged row, moves
                ' RowState to Modified.
                Me(Me.tablepLorvoVexPositionTrnLookUp.TradeDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' MaturityDate follows the same read and write path as TradeDate. The two are stored
        ''' independently, so nothing here keeps MaturityDate on or after TradeDate.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MaturityDate() As Date
            Get
                Return CType(Me(Me.tablepLorvoVexPositionTrnLookUp.MaturityDateColumn),Date)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionTrnLookUp.MaturityDateColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class pLorvoVexDailyTrialBalanceMstGetRetainProfitRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Holds the typed table this row belongs to, so each accessor can reach column objects
        ''' such as TBDateColumn directly instead of looking columns up by name on every call.
        ''' </summary>
        Private tablepLorvoVexDailyTrialBalanceMstGetRetainProfit As pLorvoVexDailyTrialBalanceMstGetRetainProfitDataTable
        
        ''' <summary>
        ''' Rows are built by their DataTable through a DataRowBuilder, which is why the constructor
        ''' is Friend. Outside code obtains rows from the table rather than calling New.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Me.Table only has a value after MyBase.New(rb) has run, so this cast must stay after
            ' the base call. A row built for some other table type fails here with
            ' InvalidCastException.
            Me.tablepLorvoVexDailyTrialBalanceMstGetRetainProfit = CType(Me.Table,pLorvoVexDailyTrialBalanceMstGetRetainProfitDataTable)
        End Sub
        
        ''' <summary>
        ''' A DBNull in TBDate surfaces as InvalidCastException straight from the CType. The
        ''' DebitAmt, CreditAmt and TBType getters below wrap that case; this one does not.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TBDate() As Date
            Get
                Return CType(Me(Me.tablepLorvoVexDailyTrialBalanceMstGetRetainProfit.TBDateColumn),Date)
            End Get
            Set
                Me(Me.tablepLorvoVexDailyTrialBalanceMstGetRetainProfit.TBDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Under Option Strict Off the CType on an Object goes through the runtime conversion
        ''' helpers. A DBNull cell still throws InvalidCastException here rather than returning
        ''' Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tablepLorvoVexDailyTrialBalanceMstGetRetainProfit.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexDailyTrialBalanceMstGetRetainProfit.qFundCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same read path as qFundCode. A caller that may meet DBNull in this column must test it
        ''' with the base IsNull on qCurrencyCodeColumn before reading.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCurrencyCode() As String
            Get
                Return CType(Me(Me.tablepLorvoVexDailyTrialBalanceMstGetRetainProfit.qCurrencyCodeColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexDailyTrialBalanceMstGetRetainProfit.qCurrencyCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DebitAmt may be DBNull, so check IsDebitAmtNull before reading. After SetDebitAmtNull,
        ''' IsDebitAmtNull returns True and this getter throws a StrongTypingException whose
        ''' InnerException is the original InvalidCastException. After DebitAmt = 150.25D, it
        ''' returns 150.25 again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DebitAmt() As Decimal
            Get
                ' Only InvalidCastException is caught. Any other exception from the indexer passes
                ' through unchanged, for example the one raised when reading a deleted row.
                Try 
                    Return CType(Me(Me.tablepLorvoVexDailyTrialBalanceMstGetRetainProfit.DebitAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    ' Every InvalidCastException from the cast gets this fixed DBNull message,
                    ' with the original kept as the inner exception. The & _ only splits the
                    ' literal across lines; at run time it is one string.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DebitAmt' in table 'pLorvoVexDailyTrialBalanceMstGetRetainProfi"& _ 
                            "t' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexDailyTrialBalanceMstGetRetainProfit.DebitAmtColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CreditAmt mirrors DebitAmt, with its own IsCreditAmtNull and SetCreditAmtNull. The two
        ''' columns are independent, so one may be DBNull while the other holds a value, and code
        ''' that combines them must test both.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreditAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexDailyTrialBalanceMstGetRetainProfit.CreditAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreditAmt' in table 'pLorvoVexDailyTrialBalanceMstGetRetainProfi"& _ 
                            "t' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexDailyTrialBalanceMstGetRetainProfit.CreditAmtColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads follow the same wrap-and-rethrow pattern as DebitAmt. Writing a string stores it
        ''' as given, and SetTBTypeNull is how the cell goes back to DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TBType() As String
            Get
                Try 
                    ' TBType may be null in this row. The same column on v_LorvoVexDailyTBMst is read
                    ' without a catch, so a value copied across from here must be checked with
                    ' IsTBTypeNull first.
                    Return CType(Me(Me.tablepLorvoVexDailyTrialBalanceMstGetRetainProfit.TBTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The message names the column and table as literal text, so it does not
                    ' change if either is renamed.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TBType' in table 'pLorvoVexDailyTrialBalanceMstGetRetainProfit"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexDailyTrialBalanceMstGetRetainProfit.TBTypeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Calls DataRow.IsNull with the cached column object and returns True only when the
        ''' current cell holds DBNull. This is the check that guards the DebitAmt getter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDebitAmtNull() As Boolean
            Return Me.IsNull(Me.tablepLorvoVexDailyTrialBalanceMstGetRetainProfit.DebitAmtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDebitAmtNull()
            ' Convert.DBNull is the DBNull.Value instance. Storing it makes IsDebitAmtNull return
            ' True and makes the DebitAmt getter throw until a Decimal is assigned again.
            Me(Me.tablepLorvoVexDailyTrialBalanceMstGetRetainProfit.DebitAmtColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guards the CreditAmt getter in the same way IsDebitAmtNull guards DebitAmt.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCreditAmtNull() As Boolean
            Return Me.IsNull(Me.tablepLorvoVexDailyTrialBalanceMstGetRetainProfit.CreditAmtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCreditAmtNull()
            ' Storing DBNull counts as an edit like any other assignment, so an Unchanged row
            ' becomes Modified.
            Me(Me.tablepLorvoVexDailyTrialBalanceMstGetRetainProfit.CreditAmtColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when TBType holds DBNull; reading TBType in that state throws
        ''' StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTBTypeNull() As Boolean
            Return Me.IsNull(Me.tablepLorvoVexDailyTrialBalanceMstGetRetainProfit.TBTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTBTypeNull()
            ' Returns TBType to DBNull; afterwards IsTBTypeNull returns True.
            Me(Me.tablepLorvoVexDailyTrialBalanceMstGetRetainProfit.TBTypeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class v_LorvoVexDailyTBMstRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Cached typed table for v_LorvoVexDailyTBMst. Every accessor in this class dereferences
        ''' it, so it must be set before any property is used, which the constructor guarantees.
        ''' </summary>
        Private tablev_LorvoVexDailyTBMst As v_LorvoVexDailyTBMstDataTable
        
        ''' <summary>
        ''' Follows the same order as the other row classes: the base DataRow is built first so
        ''' Me.Table is set, then the typed table is cached.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The cast fails with InvalidCastException if the row is attached to any table other
            ' than v_LorvoVexDailyTBMstDataTable.
            Me.tablev_LorvoVexDailyTBMst = CType(Me.Table,v_LorvoVexDailyTBMstDataTable)
        End Sub
        
        ''' <summary>
        ''' This getter and the others here without a Try expect their column never to be DBNull. If
        ''' it is, the caller sees InvalidCastException instead of StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TBDate() As Date
            Get
                Return CType(Me(Me.tablev_LorvoVexDailyTBMst.TBDateColumn),Date)
            End Get
            Set
                Me(Me.tablev_LorvoVexDailyTBMst.TBDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' GLCode and ShortGL are separate columns. Nothing in this class derives one from the
        ''' other, so both must be set when a row is filled by hand.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GLCode() As String
            Get
                Return CType(Me(Me.tablev_LorvoVexDailyTBMst.GLCodeColumn),String)
            End Get
            Set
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
        
        ''' <summary>
        ''' ShortGL here is a plain string read with no null wrapping, the same as the ShortGL
        ''' accessor on the last-year row class further down.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ShortGL() As String
            Get
                Return CType(Me(Me.tablev_LorvoVexDailyTBMst.ShortGLColumn),String)
            End Get
            Set
                Me(Me.tablev_LorvoVexDailyTBMst.ShortGLColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unlike DebitAmt on the retained-profit row, this getter has no Try. When values are
        ''' copied from that row into this one, a DBNull source fails at the source getter, so test
        ''' IsDebitAmtNull there first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DebitAmt() As Decimal
            Get
                Return CType(Me(Me.tablev_LorvoVexDailyTBMst.DebitAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tablev_LorvoVexDailyTBMst.DebitAmtColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Read without a Try, like DebitAmt above it, so a DBNull cell throws
        ''' InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreditAmt() As Decimal
            Get
                Return CType(Me(Me.tablev_LorvoVexDailyTBMst.CreditAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tablev_LorvoVexDailyTBMst.CreditAmtColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' SumDRCR is its own stored column and is only read here. Setting DebitAmt or CreditAmt
        ''' does not recompute it, so a row with DebitAmt 100 and CreditAmt 40 keeps whatever
        ''' SumDRCR it held before until the caller assigns 60 or calls SetSumDRCRNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SumDRCR() As Decimal
            Get
                ' SumDRCR may be DBNull; IsSumDRCRNull tells the caller whether this read will
                ' throw.
                Try 
                    Return CType(Me(Me.tablev_LorvoVexDailyTBMst.SumDRCRColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SumDRCR' in table 'v_LorvoVexDailyTBMst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablev_LorvoVexDailyTBMst.SumDRCRColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Three report-group levels are exposed as ID and description pairs: qRptGrpID with
        ''' RptGrpDesc, qRptGrp1ID with RptGrp1Desc and qRptGrp2ID with RptGrp2Desc. Each is an
        ''' independent column, and the class keeps no link between an ID and its description.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qRptGrpID() As String
            Get
                Return CType(Me(Me.tablev_LorvoVexDailyTBMst.qRptGrpIDColumn),String)
            End Get
            Set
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
        
        ''' <summary>
        ''' Second report-group ID; read without null wrapping, like the first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qRptGrp1ID() As String
            Get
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
        
        ''' <summary>
        ''' Third report-group ID; same read path as the other two levels.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qRptGrp2ID() As String
            Get
                Return CType(Me(Me.tablev_LorvoVexDailyTBMst.qRptGrp2IDColumn),String)
            End Get
            Set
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
                Return CType(Me(Me.tablev_LorvoVexDailyTBMst.TBTypeColumn),String)
            End Get
            Set
                Me(Me.tablev_LorvoVexDailyTBMst.TBTypeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Plain string column read without a Try, so a DBNull cell throws InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Description() As String
            Get
                Return CType(Me(Me.tablev_LorvoVexDailyTBMst.DescriptionColumn),String)
            End Get
            Set
                Me(Me.tablev_LorvoVexDailyTBMst.DescriptionColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CType to Boolean goes through the runtime conversion helper under Option Strict Off. A
        ''' DBNull still throws InvalidCastException, and no Try wraps it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValuationGL() As Boolean
            Get
                Return CType(Me(Me.tablev_LorvoVexDailyTBMst.ValuationGLColumn),Boolean)
            End Get
            Set
                Me(Me.tablev_LorvoVexDailyTBMst.ValuationGLColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' UTFlag is a Short that may be DBNull; test IsUTFlagNull before reading. Under Option
        ''' Strict Off, passing an Integer such as 40000 to the setter compiles, but with the
        ''' default overflow checks the implicit narrowing to Short throws OverflowException before
        ''' anything is stored.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UTFlag() As Short
            Get
                Try 
                    Return CType(Me(Me.tablev_LorvoVexDailyTBMst.UTFlagColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UTFlag' in table 'v_LorvoVexDailyTBMst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablev_LorvoVexDailyTBMst.UTFlagColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' FundCurrency, qManagerCode, FundDesc, FundName and NAV each have an Is/Set Null pair
        ''' below and wrap DBNull reads. A row can therefore carry trial balance figures while any
        ''' of these fund columns is empty.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FundCurrency() As String
            Get
                Try 
                    Return CType(Me(Me.tablev_LorvoVexDailyTBMst.FundCurrencyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FundCurrency' in table 'v_LorvoVexDailyTBMst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablev_LorvoVexDailyTBMst.FundCurrencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qManagerCode() As String
            Get
                Try 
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
        
        ''' <summary>
        ''' NAV is a nullable Decimal. Reading it while IsNAVNull returns True throws
        ''' StrongTypingException, so code doing arithmetic with NAV has to branch on that check
        ''' first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NAV() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablev_LorvoVexDailyTBMst.NAVColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAV' in table 'v_LorvoVexDailyTBMst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablev_LorvoVexDailyTBMst.NAVColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CashFlag has the same Short type as UTFlag but no Try. A DBNull here throws
        ''' InvalidCastException rather than StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CashFlag() As Short
            Get
                Return CType(Me(Me.tablev_LorvoVexDailyTBMst.CashFlagColumn),Short)
            End Get
            Set
                Me(Me.tablev_LorvoVexDailyTBMst.CashFlagColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each Is...Null function below calls DataRow.IsNull with the cached column object. Each
        ''' Set...Null sub stores Convert.DBNull through the indexer, so the wrapped getter for that
        ''' column throws until a real value is assigned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSumDRCRNull() As Boolean
            Return Me.IsNull(Me.tablev_LorvoVexDailyTBMst.SumDRCRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSumDRCRNull()
            Me(Me.tablev_LorvoVexDailyTBMst.SumDRCRColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when UTFlag holds DBNull, the one case in which the UTFlag getter throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsUTFlagNull() As Boolean
            Return Me.IsNull(Me.tablev_LorvoVexDailyTBMst.UTFlagColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetUTFlagNull()
            Me(Me.tablev_LorvoVexDailyTBMst.UTFlagColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guards FundCurrency; the remaining pairs for qManagerCode, FundDesc, FundName and NAV
        ''' work the same way.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFundCurrencyNull() As Boolean
            Return Me.IsNull(Me.tablev_LorvoVexDailyTBMst.FundCurrencyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFundCurrencyNull()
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
        
        ''' <summary>
        ''' Guards the NAV getter; True means any read of NAV will throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNAVNull() As Boolean
            Return Me.IsNull(Me.tablev_LorvoVexDailyTBMst.NAVColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNAVNull()
            Me(Me.tablev_LorvoVexDailyTBMst.NAVColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Cached typed table for this single-accessor row class, set once by the constructor.
        ''' </summary>
        Private tablepv_LorvoVexDailyTBMstGetLstYearUnrealisedGL As pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLDataTable
        
        ''' <summary>
        ''' Same construction order as the other rows: the base DataRow is built first so Me.Table
        ''' is available for the cast.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablepv_LorvoVexDailyTBMstGetLstYearUnrealisedGL = CType(Me.Table,pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLDataTable)
        End Sub
        
        ''' <summary>
        ''' The only column accessor in this class. A DBNull ShortGL throws InvalidCastException
        ''' directly, because no Try wraps the read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ShortGL() As String
            Get
                Return CType(Me(Me.tablepv_LorvoVexDailyTBMstGetLstYearUnrealisedGL.ShortGLColumn),String)
            End Get
            Set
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
        ''' The base DataRow is built first so Me.Table exists, then the row caches its typed table
        ''' for later column access.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablepv_LorvoVexDailyTBMstEndOfYearRollover = CType(Me.Table,pv_LorvoVexDailyTBMstEndOfYearRolloverDataTable)
        End Sub
        
    End Class
    
End Class
End Namespace
