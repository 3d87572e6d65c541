' Typed row classes for four tables of the DsProGenBo dataset expose each column as a property of
' its CLR type. Every accessor reads or writes one cell through the DataRow indexer, using the
' column object held by the owning typed table, and the row keeps a reference to that table.
' Getters cast the stored object with CType, so a DBNull cell fails on read unless the class wraps
' the cast. Only spFOAAATrnProcessRow turns that failure into a StrongTypingException and offers
' Is...Null / Set...Null pairs. Writes go straight into the row, so the usual DataRow validation,
' events and RowState changes apply.
Option Strict Off
Option Explicit On

Imports System

Namespace RS_LimitEngine
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class LorvoVexDailyTrialBalanceMstRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Exposes the TBDate cell. Indexing by the table's column object instead of by a name
            ''' string skips a name lookup on each access.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TBDate() As Date
                Get
                    ' CType unboxes the stored Date. There is no DBNull guard in this class, so a
                    ' null TBDate cell makes the cast throw InvalidCastException directly to the
                    ' caller, not the StrongTypingException used by spFOAAATrnProcessRow.
                    Return CType(Me(Me.tableLorvoVexDailyTrialBalanceMst.TBDateColumn),Date)
                End Get
                Set
                    ' Assigning through the indexer runs the DataRow's own column checks and
                    ' raises ColumnChanging and ColumnChanged. It also moves an Unchanged row to
                    ' Modified, so any later change tracking sees this row as edited.
                    Me(Me.tableLorvoVexDailyTrialBalanceMst.TBDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' DebuggerNonUserCode makes the debugger step over this accessor and the others like
            ''' it, so a breakpoint for a row value has to go in the calling code.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property GLCode() As String
                Get
                    ' A DBNull cell cannot be cast to String, so this getter throws. An empty
                    ' string in the cell is returned as it is and does not count as missing.
                    Return CType(Me(Me.tableLorvoVexDailyTrialBalanceMst.GLCodeColumn),String)
                End Get
                Set
                    ' Setting GLCode leaves ShortGL untouched. The row derives neither column from
                    ' the other, so a caller that changes one must set the other itself.
                    Me(Me.tableLorvoVexDailyTrialBalanceMst.GLCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Plain text column read and written like GLCode. The row never compares it with the
            ''' fund code held by the other row classes in this dataset.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qFundCode() As String
                Get
                    Return CType(Me(Me.tableLorvoVexDailyTrialBalanceMst.qFundCodeColumn),String)
                End Get
                Set
                    Me(Me.tableLorvoVexDailyTrialBalanceMst.qFundCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The row gives this text no meaning of its own and does not check it against
            ''' qFundCode or the amount columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qCurrencyCode() As String
                Get
                    ' Throws InvalidCastException when the cell is DBNull, as every getter in this
                    ' class does; check the cell before reading if the column can be empty.
                    Return CType(Me(Me.tableLorvoVexDailyTrialBalanceMst.qCurrencyCodeColumn),String)
                End Get
                Set
                    Me(Me.tableLorvoVexDailyTrialBalanceMst.qCurrencyCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Separate column from GLCode. The row stores the value as given and does not trim it,
            ''' shorten it or derive it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ShortGL() As String
                Get
                    Return CType(Me(Me.tableLorvoVexDailyTrialBalanceMst.ShortGLColumn),String)
                End Get
                Set
                    ' A string longer than the column's MaxLength, if the table sets one, is
                    ' refused by the DataRow with an exception instead of being cut to fit.
                    Me(Me.tableLorvoVexDailyTrialBalanceMst.ShortGLColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Plain text column; the row accepts any string and applies no list of allowed values.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qAssetAccType() As String
                Get
                    Return CType(Me(Me.tableLorvoVexDailyTrialBalanceMst.qAssetAccTypeColumn),String)
                End Get
                Set
                    Me(Me.tableLorvoVexDailyTrialBalanceMst.qAssetAccTypeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal keeps the amount exact: 0.10 + 0.20 gives exactly 0.30, which a Double
            ''' column would not. The row never combines DebitAmt with CreditAmt, so any net figure
            ''' is the caller's own sum.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DebitAmt() As Decimal
                Get
                    ' A DBNull debit throws instead of reading as 0, so a missing amount and a
                    ' stored zero stay distinct to the caller.
                    Return CType(Me(Me.tableLorvoVexDailyTrialBalanceMst.DebitAmtColumn),Decimal)
                End Get
                Set
                    Me(Me.tableLorvoVexDailyTrialBalanceMst.DebitAmtColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Kept in its own column next to DebitAmt. Nothing here enforces a sign, so a negative
            ''' credit is accepted and stored unchanged.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CreditAmt() As Decimal
                Get
                    Return CType(Me(Me.tableLorvoVexDailyTrialBalanceMst.CreditAmtColumn),Decimal)
                End Get
                Set
                    ' The Decimal is stored with its scale as given; the row does no rounding, so
                    ' 10.505 stays 10.505 unless the column or database rounds it.
                    Me(Me.tableLorvoVexDailyTrialBalanceMst.CreditAmtColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Text column handled exactly like the other String properties, with the same
            ''' InvalidCastException on DBNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BCC() As String
                Get
                    Return CType(Me(Me.tableLorvoVexDailyTrialBalanceMst.BCCColumn),String)
                End Get
                Set
                    Me(Me.tableLorvoVexDailyTrialBalanceMst.BCCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Stores the full Date, time part included. The row does not stamp KeyInDate or
            ''' KeyInBy when other columns change, so callers must set both themselves.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInDate() As Date
                Get
                    ' Reading a DBNull KeyInDate throws InvalidCastException; there is no fallback
                    ' such as DateTime.MinValue.
                    Return CType(Me(Me.tableLorvoVexDailyTrialBalanceMst.KeyInDateColumn),Date)
                End Get
                Set
                    Me(Me.tableLorvoVexDailyTrialBalanceMst.KeyInDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Text column whose value is stored exactly as assigned; the row does not fill it in
            ''' by default.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInBy() As String
                Get
                    Return CType(Me(Me.tableLorvoVexDailyTrialBalanceMst.KeyInByColumn),String)
                End Get
                Set
                    Me(Me.tableLorvoVexDailyTrialBalanceMst.KeyInByColumn) = value
                End Set
            End Property
            
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Owning typed table, set once in the constructor so every accessor below can reach
            ''' its column objects without casting Me.Table again.
            ''' </summary>
            Private tablepLorvoVexPositionMstHstSelectByMaturityDateCashProposeDeal As pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealDataTable
            
            ''' <summary>
            ''' Friend, so only code in this assembly, normally the table's row-building path, can
            ''' create rows. It receives the DataRowBuilder that ties the new row to its table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                ' The base constructor must run first: it attaches the row to its table, and only
                ' then does Me.Table return something to cast.
                MyBase.New(rb)
                ' The cast works because the builder comes from the typed table. If the row were
                ' built for a different table type, the constructor would throw
                ' InvalidCastException here.
                Me.tablepLorvoVexPositionMstHstSelectByMaturityDateCashProposeDeal = CType(Me.Table,pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealDataTable)
            End Sub
            
            ''' <summary>
            ''' Text key column. This class has no uniqueness check of its own, so duplicate
            ''' qMasterID values are refused only if the table defines a constraint on the column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qMasterID() As String
                Get
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectByMaturityDateCashProposeDeal.qMasterIDColumn),String)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectByMaturityDateCashProposeDeal.qMasterIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Text column with no guard for DBNull; a null product type throws
            ''' InvalidCastException on read.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qProductType() As String
                Get
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectByMaturityDateCashProposeDeal.qProductTypeColumn),String)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectByMaturityDateCashProposeDeal.qProductTypeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Same column name as on the other rows, but each property reads only its own table's
            ''' column through the cached table reference.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qFundCode() As String
                Get
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectByMaturityDateCashProposeDeal.qFundCodeColumn),String)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectByMaturityDateCashProposeDeal.qFundCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Plain text column; reads throw on DBNull, and writes store the string unchanged.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qStockCode() As String
                Get
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectByMaturityDateCashProposeDeal.qStockCodeColumn),String)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectByMaturityDateCashProposeDeal.qStockCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal, so face values stay exact; the yield and rate columns below are Double
            ''' instead.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UnitFaceValue() As Decimal
                Get
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectByMaturityDateCashProposeDeal.UnitFaceValueColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectByMaturityDateCashProposeDeal.UnitFaceValueColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Double, unlike the Decimal face value, so yields are binary floating point. A stored
            ''' 0.1 reads back as the nearest Double, and comparing two yields for equality should
            ''' allow a small tolerance.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PurchaseYTM() As Double
                Get
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectByMaturityDateCashProposeDeal.PurchaseYTMColumn),Double)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectByMaturityDateCashProposeDeal.PurchaseYTMColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Also Double. In VB, Decimal times Double gives a Double, so UnitFaceValue 100 times
            ''' ExchgRate 1.5 yields 150.0 as a Double; exact decimal output needs an explicit CDec.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ExchgRate() As Double
                Get
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectByMaturityDateCashProposeDeal.ExchgRateColumn),Double)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectByMaturityDateCashProposeDeal.ExchgRateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Text column; no format check is made on the account number before it is stored.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qBankAccNo() As String
                Get
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectByMaturityDateCashProposeDeal.qBankAccNoColumn),String)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectByMaturityDateCashProposeDeal.qBankAccNoColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Nothing in the row checks the order of PurchaseDate and MaturityDate, so a maturity
            ''' earlier than the purchase is stored without complaint.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MaturityDate() As Date
                Get
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectByMaturityDateCashProposeDeal.MaturityDateColumn),Date)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectByMaturityDateCashProposeDeal.MaturityDateColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PurchaseDate() As Date
                Get
                    ' Throws InvalidCastException when the purchase date cell is DBNull; there is
                    ' no Is...Null helper on this class to test first.
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectByMaturityDateCashProposeDeal.PurchaseDateColumn),Date)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectByMaturityDateCashProposeDeal.PurchaseDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Plain text column, stored as assigned.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PaymentEntityLoc() As String
                Get
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectByMaturityDateCashProposeDeal.PaymentEntityLocColumn),String)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectByMaturityDateCashProposeDeal.PaymentEntityLocColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Integer column, read with CType instead of a direct unbox.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FoCshProposeAccruedValuation() As Integer
                Get
                    ' VB's CType to Integer rounds to the nearest even value if the cell holds a
                    ' non-integer number, so 2.5 reads as 2 and 3.5 as 4. A value beyond the
                    ' Integer range throws OverflowException.
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectByMaturityDateCashProposeDeal.FoCshProposeAccruedValuationColumn),Integer)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectByMaturityDateCashProposeDeal.FoCshProposeAccruedValuationColumn) = value
                End Set
            End Property
            
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class spFOAAATrnProcessRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Owning typed table, cached in the constructor and used by every accessor and every
            ''' Is/Set...Null helper of this row.
            ''' </summary>
            Private tablespFOAAATrnProcess As spFOAAATrnProcessDataTable
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
                ' Casting once here means a table of the wrong type fails at row creation rather
                ' than at the first property access.
                Me.tablespFOAAATrnProcess = CType(Me.Table,spFOAAATrnProcessDataTable)
            End Sub
            
            ''' <summary>
            ''' Unlike every other column of this row, qTempTrnID has no Try/Catch and no
            ''' Is/Set...Null pair, so a DBNull cell gives a plain InvalidCastException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qTempTrnID() As String
                Get
                    Return CType(Me(Me.tablespFOAAATrnProcess.qTempTrnIDColumn),String)
                End Get
                Set
                    Me(Me.tablespFOAAATrnProcess.qTempTrnIDColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qUploadID() As String
                Get
                    ' The Try turns a failed cast, which a DBNull cell causes, into a
                    ' StrongTypingException that names the column and table. Calling
                    ' IsqUploadIDNull first avoids the exception.
                    Try 
                        Return CType(Me(Me.tablespFOAAATrnProcess.qUploadIDColumn),String)
                    Catch e As Global.System.InvalidCastException
                        ' The original InvalidCastException is passed as the inner exception. Any
                        ' cast failure in this Try is reported with this DBNull message, whatever
                        ' value caused it.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qUploadID' in table 'spFOAAATrnProcess' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablespFOAAATrnProcess.qUploadIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Nullable text column: read it only after IsMsgNull returns False.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Msg() As String
                Get
                    Try 
                        Return CType(Me(Me.tablespFOAAATrnProcess.MsgColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Msg' in table 'spFOAAATrnProcess' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablespFOAAATrnProcess.MsgColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Msg and ErrMsg are separate nullable columns. The row sets neither from the other,
            ''' so either can be DBNull while the other holds text.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ErrMsg() As String
                Get
                    Try 
                        Return CType(Me(Me.tablespFOAAATrnProcess.ErrMsgColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'ErrMsg' in table 'spFOAAATrnProcess' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablespFOAAATrnProcess.ErrMsgColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Integer flag. In VB, assigning Nothing to it stores 0, not DBNull, so
            ''' SetPassFlagNull is the only way through this row to clear it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PassFlag() As Integer
                Get
                    ' A null flag throws StrongTypingException here instead of reading as 0, so
                    ' 'not set' stays apart from a stored 0.
                    Try 
                        Return CType(Me(Me.tablespFOAAATrnProcess.PassFlagColumn),Integer)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'PassFlag' in table 'spFOAAATrnProcess' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablespFOAAATrnProcess.PassFlagColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Nullable here, unlike qMasterID on the maturity-date row, which has no null guard.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qMasterID() As String
                Get
                    Try 
                        Return CType(Me(Me.tablespFOAAATrnProcess.qMasterIDColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qMasterID' in table 'spFOAAATrnProcess' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablespFOAAATrnProcess.qMasterIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Uses DataRow.IsNull on the column object, so it reports exactly the case that makes
            ''' the qUploadID getter throw.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqUploadIDNull() As Boolean
                Return Me.IsNull(Me.tablespFOAAATrnProcess.qUploadIDColumn)
            End Function
            
            ''' <summary>
            ''' Convert.DBNull is DBNull.Value. Afterwards IsqUploadIDNull returns True and the
            ''' getter throws until a string is assigned again.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqUploadIDNull()
                Me(Me.tablespFOAAATrnProcess.qUploadIDColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsMsgNull() As Boolean
                ' True when Msg holds DBNull; test this first, since the Msg getter throws in that
                ' case.
                Return Me.IsNull(Me.tablespFOAAATrnProcess.MsgColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetMsgNull()
                ' Clears Msg to DBNull; ErrMsg and the other columns keep their values.
                Me(Me.tablespFOAAATrnProcess.MsgColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsErrMsgNull() As Boolean
                ' True when ErrMsg holds DBNull, the case in which the ErrMsg getter throws.
                Return Me.IsNull(Me.tablespFOAAATrnProcess.ErrMsgColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetErrMsgNull()
                ' Clears ErrMsg to DBNull. Like any indexer write, it marks an Unchanged row as
                ' Modified.
                Me(Me.tablespFOAAATrnProcess.ErrMsgColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsPassFlagNull() As Boolean
                ' Test this before reading PassFlag; a True result means the getter would throw,
                ' not return 0.
                Return Me.IsNull(Me.tablespFOAAATrnProcess.PassFlagColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetPassFlagNull()
                ' The only way through this row to put DBNull into PassFlag, since the Integer
                ' setter cannot receive a null.
                Me(Me.tablespFOAAATrnProcess.PassFlagColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqMasterIDNull() As Boolean
                ' True when qMasterID holds DBNull; the qMasterID getter throws in exactly that
                ' case.
                Return Me.IsNull(Me.tablespFOAAATrnProcess.qMasterIDColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqMasterIDNull()
                ' Clears qMasterID to DBNull; the row makes no check on whether other data depends
                ' on the value.
                Me(Me.tablespFOAAATrnProcess.qMasterIDColumn) = Global.System.Convert.DBNull
            End Sub
            
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class pvLorvoVexPositionTrnGetFWDTrnListRow
            Inherits Global.System.Data.DataRow
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
                ' Caches the owning table cast to its typed class; a builder from any other table
                ' type fails here with InvalidCastException.
                Me.tablepvLorvoVexPositionTrnGetFWDTrnList = CType(Me.Table,pvLorvoVexPositionTrnGetFWDTrnListDataTable)
            End Sub
            
            ''' <summary>
            ''' Text column without a DBNull guard; a null cell throws InvalidCastException on read.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qEventTrxID() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.qEventTrxIDColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.qEventTrxIDColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qTrnCode() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.qTrnCodeColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.qTrnCodeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qProductType() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.qProductTypeColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.qProductTypeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Free text is stored as given; reading DBNull throws rather than returning an empty
            ''' string.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Remarks() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.RemarksColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.RemarksColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' SettleID and SettleGroup are independent columns; the row does not check one against
            ''' the other.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SettleID() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.SettleIDColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.SettleIDColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SettleGroup() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.SettleGroupColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.SettleGroupColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Text column, stored and returned unchanged.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qVoucherID() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.qVoucherIDColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.qVoucherIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Plain text column; the row does not look it up against qMasterID values in other
            ''' tables.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MasterBuyID() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.MasterBuyIDColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.MasterBuyIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Short column. The setter can only receive values from -32768 to 32767, and a cell
            ''' holding a wider number outside that range makes the getter throw OverflowException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qTranMethod() As Short
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.qTranMethodColumn),Short)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.qTranMethodColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Reads only this table's fund code column through the cached table reference.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qFundCode() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.qFundCodeColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.qFundCodeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qCDSAcc() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.qCDSAccColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.qCDSAccColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The row checks no order between TradeDate, ValueDate, PayDate and MaturityDate; any
            ''' date assigned is stored as given.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TradeDate() As Date
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.TradeDateColumn),Date)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.TradeDateColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ValueDate() As Date
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.ValueDateColumn),Date)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.ValueDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Reading a DBNull PayDate throws InvalidCastException; this class offers no Is...Null
            ''' helper to test first.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PayDate() As Date
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.PayDateColumn),Date)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.PayDateColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MaturityDate() As Date
                Get
                    ' CType unboxes the Date; a null maturity date fails here like the other date
                    ' getters in this class.
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.MaturityDateColumn),Date)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.MaturityDateColumn) = value
                End Set
            End Property
            
        End Class
        
    End Class
    
End Namespace
