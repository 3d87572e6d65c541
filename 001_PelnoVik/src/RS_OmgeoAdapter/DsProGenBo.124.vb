Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Xml.Serialization

Namespace RS_OmgeoAdapter
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        ''' <summary>
        ''' Typed row over six Decimal totals, all of them nullable in the same way: each getter
        ''' converts the DBNull cast failure into a StrongTypingException, and each column has its
        ''' own IsXNull test and SetXNull method. The safe read is therefore two calls, for example
        ''' IsTotTranGainsNull() first and TotTranGains only when that returns False; nothing here
        ''' substitutes zero for a missing total.
        ''' </summary>
        Public Class pLorvoVexPositionTrnSelectSumGainsRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Owning table, assigned once in the constructor and read by every property and null
            ''' helper to get the DataColumn objects. If it were left as Nothing, the first property
            ''' access would throw NullReferenceException before the indexer is even reached.
            ''' </summary>
            Private tablepLorvoVexPositionTrnSelectSumGains As pLorvoVexPositionTrnSelectSumGainsDataTable
            
            ''' <summary>
            ''' DebuggerNonUserCode makes the debugger step over these accessors by default. The
            ''' constructor is Friend, so only code in the same assembly can build these rows, and
            ''' only from a DataRowBuilder.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                ' MyBase.New has to be the first statement, and it is what links the row to its
                ' table; the Me.Table value read on the next line comes from that link.
                MyBase.New(rb)
                ' The row keeps a typed reference to its owning table so each property can reach
                ' its DataColumn object directly instead of looking the column up by name. The
                ' cast throws InvalidCastException if the row is attached to a table of any other
                ' type, so rows of this class come only from a
                ' pLorvoVexPositionTrnSelectSumGainsDataTable.
                Me.tablepLorvoVexPositionTrnSelectSumGains = CType(Me.Table,pLorvoVexPositionTrnSelectSumGainsDataTable)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TotTranProceed() As Decimal
                Get
                    ' Me(column) returns a boxed Object and CType unboxes it to Decimal. When the
                    ' cell holds DBNull.Value the conversion fails with InvalidCastException, and
                    ' the Catch below turns that into a StrongTypingException naming the column
                    ' and table.
                    Try 
                        Return CType(Me(Me.tablepLorvoVexPositionTrnSelectSumGains.TotTranProceedColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        ' The cast failure is passed as the inner exception, so a caller catching
                        ' StrongTypingException can still inspect it; the two string literals
                        ' joined with & form one message.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'TotTranProceed' in table 'pLorvoVexPositionTrnSelectSumGains' is D"& _ 
                                "BNull.", e)
                    End Try
                End Get
                Set
                    ' The DataRow indexer stores the value boxed and checks it against the
                    ' column's DataType. Assigning a Decimal also replaces any earlier DBNull, so
                    ' after TotTranProceed = 100D, IsTotTranProceedNull() returns False and the
                    ' getter returns 100D.
                    Me(Me.tablepLorvoVexPositionTrnSelectSumGains.TotTranProceedColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Same read pattern as TotTranProceed: a stored 250.75D comes back unchanged, while a
            ''' DBNull cell surfaces as StrongTypingException rather than as 0D.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TotTranIncome() As Decimal
                Get
                    ' The Try covers only the cast; the column object comes from the cached table,
                    ' so no lookup by the string 'TotTranIncome' happens on this path.
                    Try 
                        Return CType(Me(Me.tablepLorvoVexPositionTrnSelectSumGains.TotTranIncomeColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'TotTranIncome' in table 'pLorvoVexPositionTrnSelectSumGains' is "& _ 
                                "DBNull.", e)
                    End Try
                End Get
                Set
                    ' Writing through the column object rather than a name means a renamed column
                    ' still resolves, as long as the table's column property does.
                    Me(Me.tablepLorvoVexPositionTrnSelectSumGains.TotTranIncomeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Gains total read as Decimal. A caller summing this property across many rows has to
            ''' test IsTotTranGainsNull on each one, because a single DBNull row makes the loop
            ''' throw at that row instead of skipping it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TotTranGains() As Decimal
                Get
                    ' Same unbox-or-wrap logic as the other totals; the exception type, not a
                    ' sentinel value, is the only signal of a missing gain.
                    Try 
                        Return CType(Me(Me.tablepLorvoVexPositionTrnSelectSumGains.TotTranGainsColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'TotTranGains' in table 'pLorvoVexPositionTrnSelectSumGains' is D"& _ 
                                "BNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionTrnSelectSumGains.TotTranGainsColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Expense total with the same nullable contract: read it only after
            ''' IsTotExpensesNull() returns False, or catch StrongTypingException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TotExpenses() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablepLorvoVexPositionTrnSelectSumGains.TotExpensesColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'TotExpenses' in table 'pLorvoVexPositionTrnSelectSumGains' is DB"& _ 
                                "Null.", e)
                    End Try
                End Get
                Set
                    ' Assigning a value here is the only way, besides SetTotExpensesNull, that the
                    ' cell changes through this typed class.
                    Me(Me.tablepLorvoVexPositionTrnSelectSumGains.TotExpensesColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal total for the FxGnL column, nullable like the others, with its own
            ''' IsTotTranFxGnLNull and SetTotTranFxGnLNull pair further down.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TotTranFxGnL() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablepLorvoVexPositionTrnSelectSumGains.TotTranFxGnLColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'TotTranFxGnL' in table 'pLorvoVexPositionTrnSelectSumGains' is D"& _ 
                                "BNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionTrnSelectSumGains.TotTranFxGnLColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal total for the AmortAccre column; the getter's message names both the column
            ''' and the table so the failing cell can be located from the exception alone.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TotTranAmortAccre() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablepLorvoVexPositionTrnSelectSumGains.TotTranAmortAccreColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'TotTranAmortAccre' in table 'pLorvoVexPositionTrnSelectSumGains'"& _ 
                                " is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionTrnSelectSumGains.TotTranAmortAccreColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' DataRow.IsNull compares the cell to DBNull, so this returns True only while the cell
            ''' holds DBNull and False for any stored Decimal, including 0D. It never throws for a
            ''' null cell, which makes it the guard to call before the TotTranProceed getter.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsTotTranProceedNull() As Boolean
                Return Me.IsNull(Me.tablepLorvoVexPositionTrnSelectSumGains.TotTranProceedColumn)
            End Function
            
            ''' <summary>
            ''' Writes Convert.DBNull, the same object as DBNull.Value, through the indexer.
            ''' Afterwards IsTotTranProceedNull() returns True and the TotTranProceed getter throws
            ''' until a Decimal is assigned again.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetTotTranProceedNull()
                Me(Me.tablepLorvoVexPositionTrnSelectSumGains.TotTranProceedColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsTotTranIncomeNull() As Boolean
                ' Null test for TotTranIncome, read through the cached column object in the same
                ' way as the other IsXNull helpers.
                Return Me.IsNull(Me.tablepLorvoVexPositionTrnSelectSumGains.TotTranIncomeColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetTotTranIncomeNull()
                ' Clears TotTranIncome to DBNull; the next read of TotTranIncome throws
                ' StrongTypingException.
                Me(Me.tablepLorvoVexPositionTrnSelectSumGains.TotTranIncomeColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsTotTranGainsNull() As Boolean
                ' Guard for TotTranGains; False means the getter will return a Decimal without
                ' throwing.
                Return Me.IsNull(Me.tablepLorvoVexPositionTrnSelectSumGains.TotTranGainsColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetTotTranGainsNull()
                ' Marks TotTranGains as missing rather than zero, so a later reader can tell the
                ' two apart through IsTotTranGainsNull.
                Me(Me.tablepLorvoVexPositionTrnSelectSumGains.TotTranGainsColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsTotExpensesNull() As Boolean
                ' Example sequence: SetTotExpensesNull() makes this return True; TotExpenses =
                ' 12.5D then makes it return False and the getter returns 12.5D.
                Return Me.IsNull(Me.tablepLorvoVexPositionTrnSelectSumGains.TotExpensesColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetTotExpensesNull()
                ' Resets TotExpenses to DBNull; the typed setter cannot do this because its
                ' parameter is a Decimal.
                Me(Me.tablepLorvoVexPositionTrnSelectSumGains.TotExpensesColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsTotTranFxGnLNull() As Boolean
                ' Guard for TotTranFxGnL before reading it as Decimal.
                Return Me.IsNull(Me.tablepLorvoVexPositionTrnSelectSumGains.TotTranFxGnLColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetTotTranFxGnLNull()
                ' Puts DBNull into TotTranFxGnL, after which IsTotTranFxGnLNull() returns True.
                Me(Me.tablepLorvoVexPositionTrnSelectSumGains.TotTranFxGnLColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsTotTranAmortAccreNull() As Boolean
                ' Guard for TotTranAmortAccre; like the other helpers it reads the cell without
                ' any cast, so it cannot throw on DBNull.
                Return Me.IsNull(Me.tablepLorvoVexPositionTrnSelectSumGains.TotTranAmortAccreColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetTotTranAmortAccreNull()
                ' Puts DBNull into TotTranAmortAccre, the last of the six null setters, one for
                ' each Decimal column in this row.
                Me(Me.tablepLorvoVexPositionTrnSelectSumGains.TotTranAmortAccreColumn) = Global.System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class pLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Cached table for trial-balance rows. Ten of the row's eleven columns are read with a
            ''' bare cast, and only TotAmt has DBNull handling and an Is/Set null pair.
            ''' </summary>
            Private tablepLorvoVexDailyTrialBalanceMstSelectByRptGrp2ID As pLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDDataTable
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
                ' Caches the table so that every column property below reaches its DataColumn
                ' through a field instead of searching the table's columns by name on each access.
                Me.tablepLorvoVexDailyTrialBalanceMstSelectByRptGrp2ID = CType(Me.Table,pLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDDataTable)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TBDate() As Date
                Get
                    ' Unboxes the stored DateTime. There is no Try here, so a DBNull cell makes
                    ' the cast fail and its exception reaches the caller unwrapped, and the class
                    ' offers no IsTBDateNull to check first.
                    Return CType(Me(Me.tablepLorvoVexDailyTrialBalanceMstSelectByRptGrp2ID.TBDateColumn),Date)
                End Get
                Set
                    Me(Me.tablepLorvoVexDailyTrialBalanceMstSelectByRptGrp2ID.TBDateColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property GLCode() As String
                Get
                    ' Returns the string exactly as stored, with no trimming or padding. A DBNull
                    ' cell fails the cast because this getter has no null handling.
                    Return CType(Me(Me.tablepLorvoVexDailyTrialBalanceMstSelectByRptGrp2ID.GLCodeColumn),String)
                End Get
                Set
                    Me(Me.tablepLorvoVexDailyTrialBalanceMstSelectByRptGrp2ID.GLCodeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qFundCode() As String
                Get
                    ' Fund code as String, with the same bare cast and no null helper as GLCode.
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
                    ' Currency code as String; the row does not check it against any list of
                    ' codes.
                    Return CType(Me(Me.tablepLorvoVexDailyTrialBalanceMstSelectByRptGrp2ID.qCurrencyCodeColumn),String)
                End Get
                Set
                    Me(Me.tablepLorvoVexDailyTrialBalanceMstSelectByRptGrp2ID.qCurrencyCodeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ShortGL() As String
                Get
                    ' ShortGL is a separate stored column; nothing in this row derives it from
                    ' GLCode.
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
                    ' Asset account type as String, read with a bare cast.
                    Return CType(Me(Me.tablepLorvoVexDailyTrialBalanceMstSelectByRptGrp2ID.qAssetAccTypeColumn),String)
                End Get
                Set
                    Me(Me.tablepLorvoVexDailyTrialBalanceMstSelectByRptGrp2ID.qAssetAccTypeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DebitAmt() As Decimal
                Get
                    ' DebitAmt and CreditAmt are two separately stored Decimals; nothing in this
                    ' row derives one from the other or from TotAmt.
                    Return CType(Me(Me.tablepLorvoVexDailyTrialBalanceMstSelectByRptGrp2ID.DebitAmtColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepLorvoVexDailyTrialBalanceMstSelectByRptGrp2ID.DebitAmtColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CreditAmt() As Decimal
                Get
                    ' Credit amount, Decimal, bare cast; a DBNull cell fails the cast without
                    ' being wrapped in StrongTypingException.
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
                    ' BCC column as String, read with a bare cast; its meaning is not shown by
                    ' this code.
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
                    ' Description text, returned as stored.
                    Return CType(Me(Me.tablepLorvoVexDailyTrialBalanceMstSelectByRptGrp2ID.DescriptionColumn),String)
                End Get
                Set
                    Me(Me.tablepLorvoVexDailyTrialBalanceMstSelectByRptGrp2ID.DescriptionColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TotAmt() As Decimal
                Get
                    ' Only column in this row whose getter catches the DBNull cast failure; check
                    ' IsTotAmtNull() first, or expect a StrongTypingException that names TotAmt.
                    Try 
                        Return CType(Me(Me.tablepLorvoVexDailyTrialBalanceMstSelectByRptGrp2ID.TotAmtColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'TotAmt' in table 'pLorvoVexDailyTrialBalanceMstSelectByRptGrp2ID"& _ 
                                "' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepLorvoVexDailyTrialBalanceMstSelectByRptGrp2ID.TotAmtColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsTotAmtNull() As Boolean
                ' True only while TotAmt holds DBNull; a stored 0D gives False.
                Return Me.IsNull(Me.tablepLorvoVexDailyTrialBalanceMstSelectByRptGrp2ID.TotAmtColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetTotAmtNull()
                ' Sets TotAmt to DBNull; the TotAmt getter then throws until a Decimal is assigned
                ' again.
                Me(Me.tablepLorvoVexDailyTrialBalanceMstSelectByRptGrp2ID.TotAmtColumn) = Global.System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class sp_SYSAccCheckingToolRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Set in the constructor; this row class declares no typed column properties, so its
            ''' cells are reached only through the inherited DataRow indexers, by column name, index
            ''' or DataColumn.
            ''' </summary>
            Private tablesp_SYSAccCheckingTool As sp_SYSAccCheckingToolDataTable
            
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
        Public Class pLorvoVexDailyTrialBalanceMstEOYRollingRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Typed table reference for the EOYRolling row, assigned in the constructor; the class
            ''' declares no column properties of its own.
            ''' </summary>
            Private tablepLorvoVexDailyTrialBalanceMstEOYRolling As pLorvoVexDailyTrialBalanceMstEOYRollingDataTable
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
                Me.tablepLorvoVexDailyTrialBalanceMstEOYRolling = CType(Me.Table,pLorvoVexDailyTrialBalanceMstEOYRollingDataTable)
            End Sub
            
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Typed table reference for the settlement update row; like the two classes above, the
            ''' class has only a constructor.
            ''' </summary>
            Private tablepLorvoVexSettlementTrnUpdateBnkAmtBySettleID As pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDDataTable
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
                Me.tablepLorvoVexSettlementTrnUpdateBnkAmtBySettleID = CType(Me.Table,pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDDataTable)
            End Sub
            
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Typed table reference for a row with a single typed column, qFundCode.
            ''' </summary>
            Private tablepLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStock As pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockDataTable
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
                Me.tablepLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStock = CType(Me.Table,pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockDataTable)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qFundCode() As String
                Get
                    ' Bare cast to String: a DBNull fund code fails the cast, and this class has
                    ' no IsqFundCodeNull helper to test the cell first.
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
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
                ' Fills tablepLorvoVexPositionTrnCheckTran before any property can run; every
                ' accessor below goes through it.
                Me.tablepLorvoVexPositionTrnCheckTran = CType(Me.Table,pLorvoVexPositionTrnCheckTranDataTable)
            End Sub
            
            ''' <summary>
            ''' Perc is a Double, not a Decimal. It is one of two columns here, with Marketprice,
            ''' whose getter wraps the DBNull cast failure, yet neither has an IsNull or SetNull
            ''' helper in this class, so a caller either uses the inherited DataRow.IsNull or
            ''' catches StrongTypingException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Perc() As Double
                Get
                    Try 
                        Return CType(Me(Me.tablepLorvoVexPositionTrnCheckTran.PercColumn),Double)
                    Catch e As Global.System.InvalidCastException
                        ' The message is a single literal here, unlike the split literals above,
                        ' but the exception built is the same.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Perc' in table 'pLorvoVexPositionTrnCheckTran' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Stored as Double; an Integer or Decimal argument widens to Double at the
                    ' call, so assigning 3 stores 3.0.
                    Me(Me.tablepLorvoVexPositionTrnCheckTran.PercColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qEventTrxID() As String
                Get
                    ' Event transaction ID as String, bare cast, no null handling.
                    Return CType(Me(Me.tablepLorvoVexPositionTrnCheckTran.qEventTrxIDColumn),String)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionTrnCheckTran.qEventTrxIDColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qTrnCode() As String
                Get
                    ' Transaction code as String, bare cast.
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
                    ' Product type as String, bare cast.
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
                    ' Settlement currency as String, read with a bare cast and no check against
                    ' any list of codes.
                    Return CType(Me(Me.tablepLorvoVexPositionTrnCheckTran.SettCurrencyColumn),String)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionTrnCheckTran.SettCurrencyColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Remarks() As String
                Get
                    ' Remarks text, returned as stored; a DBNull remark fails the cast like the
                    ' other unguarded strings.
                    Return CType(Me(Me.tablepLorvoVexPositionTrnCheckTran.RemarksColumn),String)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionTrnCheckTran.RemarksColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TradeDate() As Date
                Get
                    ' TradeDate and AccDate are independent columns; the row neither compares nor
                    ' orders them.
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
                    ' Accounting date, unboxed to Date with no null handling.
                    Return CType(Me(Me.tablepLorvoVexPositionTrnCheckTran.AccDateColumn),Date)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionTrnCheckTran.AccDateColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TranPrice() As Double
                Get
                    ' TranPrice is a Double read with a bare cast, unlike Marketprice below, so
                    ' the two prices fail differently on DBNull: an unwrapped cast exception here
                    ' versus StrongTypingException there.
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
                    ' Stock code as String, bare cast.
                    Return CType(Me(Me.tablepLorvoVexPositionTrnCheckTran.qStockCodeColumn),String)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionTrnCheckTran.qStockCodeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qFundCode() As String
                Get
                    ' Fund code as String, bare cast; it is the same column name as in the
                    ' fund-distinct row above but a different table's column object.
                    Return CType(Me(Me.tablepLorvoVexPositionTrnCheckTran.qFundCodeColumn),String)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionTrnCheckTran.qFundCodeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UnitFaceValue() As Decimal
                Get
                    ' Face value as Decimal while both prices are Double, so arithmetic mixing
                    ' them converts the Decimal to Double or needs an explicit conversion.
                    Return CType(Me(Me.tablepLorvoVexPositionTrnCheckTran.UnitFaceValueColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionTrnCheckTran.UnitFaceValueColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Marketprice() As Double
                Get
                    Try 
                        ' Second guarded Double in this row: a DBNull market price becomes a
                        ' StrongTypingException carrying the cast failure.
                        Return CType(Me(Me.tablepLorvoVexPositionTrnCheckTran.MarketpriceColumn),Double)
                    Catch e As Global.System.InvalidCastException
                        ' Names Marketprice and its table so the failing cell can be identified
                        ' from the exception message alone.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Marketprice' in table 'pLorvoVexPositionTrnCheckTran' is DBNul"& _ 
                                "l.", e)
                    End Try
                End Get
                Set
                    ' Assigning a Double replaces any DBNull in the cell; there is no typed way in
                    ' this class to put DBNull back into Marketprice.
                    Me(Me.tablepLorvoVexPositionTrnCheckTran.MarketpriceColumn) = value
                End Set
            End Property
            
        End Class
        
    End Class
    
End Namespace
