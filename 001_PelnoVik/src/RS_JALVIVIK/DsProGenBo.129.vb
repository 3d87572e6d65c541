' Typed row classes of the DsProGenBo data set expose the columns of four result tables as
' strongly typed properties, so callers read and write cells without column names or casts. Each
' row reaches its columns through a reference to its owning typed table. Every getter indexes the
' base DataRow with that table's DataColumn object and converts the stored object with CType, and
' every setter writes back through the same indexer. The constructors shown take a DataRowBuilder,
' which only a DataTable can supply, so these rows come from their table rather than from direct
' construction. Only spFOAAATrnProcessRow handles DBNull: its guarded getters rethrow the cast
' failure as a StrongTypingException naming the column, and its paired IsXNull and SetXNull
' methods let callers test or clear a cell before reading.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_JALVIVIK
    
    Partial Public Class DsProGenBo
        Inherits System.Data.DataSet
        
        Partial Public Class LorvoVexDailyTrialBalanceMstRow
            Inherits System.Data.DataRow
            
            ''' <summary>
            ''' Reading TBDate casts the stored object to Date; the getter has no Try block, so a
            ''' DBNull cell raises InvalidCastException straight from CType. A caller that may meet
            ''' an empty date should test the cell with the base DataRow.IsNull first.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TBDate() As Date
                Get
                    Return CType(Me(Me.tableLorvoVexDailyTrialBalanceMst.TBDateColumn),Date)
                End Get
                Set
                    ' Writing goes through the DataRow indexer, which converts the value to the
                    ' column's DataType and raises the table's ColumnChanging and ColumnChanged
                    ' events. Inside BeginEdit it changes only the proposed version until EndEdit
                    ' is called.
                    Me(Me.tableLorvoVexDailyTrialBalanceMst.TBDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' GLCode and the other String getters in this class use CType on the cell, so a DBNull
            ''' cell throws InvalidCastException instead of returning Nothing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property GLCode() As String
                Get
                    Return CType(Me(Me.tableLorvoVexDailyTrialBalanceMst.GLCodeColumn),String)
                End Get
                Set
                    Me(Me.tableLorvoVexDailyTrialBalanceMst.GLCodeColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qFundCode() As String
                Get
                    Return CType(Me(Me.tableLorvoVexDailyTrialBalanceMst.qFundCodeColumn),String)
                End Get
                Set
                    Me(Me.tableLorvoVexDailyTrialBalanceMst.qFundCodeColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qCurrencyCode() As String
                Get
                    Return CType(Me(Me.tableLorvoVexDailyTrialBalanceMst.qCurrencyCodeColumn),String)
                End Get
                Set
                    Me(Me.tableLorvoVexDailyTrialBalanceMst.qCurrencyCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ShortGL has its own column. Setting GLCode through these accessors writes only the
            ''' GLCode cell and nothing here updates ShortGL, so code that edits one must set the
            ''' other itself if they are to agree.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ShortGL() As String
                Get
                    Return CType(Me(Me.tableLorvoVexDailyTrialBalanceMst.ShortGLColumn),String)
                End Get
                Set
                    Me(Me.tableLorvoVexDailyTrialBalanceMst.ShortGLColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qAssetAccType() As String
                Get
                    Return CType(Me(Me.tableLorvoVexDailyTrialBalanceMst.qAssetAccTypeColumn),String)
                End Get
                Set
                    Me(Me.tableLorvoVexDailyTrialBalanceMst.qAssetAccTypeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' DebitAmt and CreditAmt are Decimal, so sums of amounts stay exact in base ten.
            ''' Adding 0.10 and 0.20 gives exactly 0.30, whereas the same sum in Double, as used by
            ''' PurchaseYTM and ExchgRate below, gives 0.30000000000000004.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DebitAmt() As Decimal
                Get
                    Return CType(Me(Me.tableLorvoVexDailyTrialBalanceMst.DebitAmtColumn),Decimal)
                End Get
                Set
                    ' With Option Strict Off an Integer or Double argument is converted to Decimal
                    ' at the call site, so 100 arrives here as 100D and 12.345 as 12.345D, and the
                    ' indexer stores that Decimal.
                    Me(Me.tableLorvoVexDailyTrialBalanceMst.DebitAmtColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CreditAmt() As Decimal
                Get
                    Return CType(Me(Me.tableLorvoVexDailyTrialBalanceMst.CreditAmtColumn),Decimal)
                End Get
                Set
                    Me(Me.tableLorvoVexDailyTrialBalanceMst.CreditAmtColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BCC() As String
                Get
                    Return CType(Me(Me.tableLorvoVexDailyTrialBalanceMst.BCCColumn),String)
                End Get
                Set
                    Me(Me.tableLorvoVexDailyTrialBalanceMst.BCCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' KeyInDate and KeyInBy are plain read-write cells. These accessors do not fill them
            ''' when other columns change, so whoever edits the row sets them explicitly.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInDate() As Date
                Get
                    Return CType(Me(Me.tableLorvoVexDailyTrialBalanceMst.KeyInDateColumn),Date)
                End Get
                Set
                    Me(Me.tableLorvoVexDailyTrialBalanceMst.KeyInDateColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
            Inherits System.Data.DataRow
            
            ''' <summary>
            ''' Holds the owning table, cast to its typed class once in the constructor, so each
            ''' accessor reaches its DataColumn objects without repeating the cast. It is assigned
            ''' only there and stays fixed, because a row never moves to another table.
            ''' </summary>
            Private tablepLorvoVexPositionMstHstSelectByMaturityDateCashProposeDeal As pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealDataTable
            
            ''' <summary>
            ''' Friend and taking a DataRowBuilder, which code outside a DataTable cannot create, so
            ''' rows of this type are produced by their owning table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
                ' The base constructor must run first: it attaches the row to its table, and
                ' Me.Table, which the next line casts, is only valid after that.
                MyBase.New(rb)
                ' The cast throws InvalidCastException if the builder belongs to a table of
                ' another type, so a row of this class can only live in a
                ' pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealDataTable.
                Me.tablepLorvoVexPositionMstHstSelectByMaturityDateCashProposeDeal = CType(Me.Table,pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealDataTable)
            End Sub
            
            ''' <summary>
            ''' Getters in this class have no Try block and the class has no IsXNull helpers. A
            ''' DBNull cell therefore makes CType throw InvalidCastException, and callers that
            ''' expect gaps test with the base IsNull(column) before reading.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qMasterID() As String
                Get
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectByMaturityDateCashProposeDeal.qMasterIDColumn),String)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectByMaturityDateCashProposeDeal.qMasterIDColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qProductType() As String
                Get
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectByMaturityDateCashProposeDeal.qProductTypeColumn),String)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectByMaturityDateCashProposeDeal.qProductTypeColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qFundCode() As String
                Get
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectByMaturityDateCashProposeDeal.qFundCodeColumn),String)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectByMaturityDateCashProposeDeal.qFundCodeColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qStockCode() As String
                Get
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectByMaturityDateCashProposeDeal.qStockCodeColumn),String)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectByMaturityDateCashProposeDeal.qStockCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' UnitFaceValue is Decimal while PurchaseYTM and ExchgRate below are Double, so
            ''' arithmetic that mixes them changes type, as the ExchgRate note shows.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UnitFaceValue() As Decimal
                Get
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectByMaturityDateCashProposeDeal.UnitFaceValueColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectByMaturityDateCashProposeDeal.UnitFaceValueColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' PurchaseYTM holds a binary approximation. A stored 3.85 comes back as the nearest
            ''' Double, so comparing two yields with = can report a difference that a Decimal
            ''' comparison would not.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PurchaseYTM() As Double
                Get
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectByMaturityDateCashProposeDeal.PurchaseYTMColumn),Double)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectByMaturityDateCashProposeDeal.PurchaseYTMColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' In VB arithmetic, Decimal times Double yields Double. For example, 1000D * 4.2 gives
            ''' 4200.0 as a Double, so a value converted from UnitFaceValue with this rate loses
            ''' Decimal exactness unless it is converted back with CDec.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ExchgRate() As Double
                Get
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectByMaturityDateCashProposeDeal.ExchgRateColumn),Double)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectByMaturityDateCashProposeDeal.ExchgRateColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qBankAccNo() As String
                Get
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectByMaturityDateCashProposeDeal.qBankAccNoColumn),String)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectByMaturityDateCashProposeDeal.qBankAccNoColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' MaturityDate and PurchaseDate are independent cells; nothing in this row checks that
            ''' PurchaseDate comes before MaturityDate.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MaturityDate() As Date
                Get
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectByMaturityDateCashProposeDeal.MaturityDateColumn),Date)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectByMaturityDateCashProposeDeal.MaturityDateColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PurchaseDate() As Date
                Get
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectByMaturityDateCashProposeDeal.PurchaseDateColumn),Date)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectByMaturityDateCashProposeDeal.PurchaseDateColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PaymentEntityLoc() As String
                Get
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectByMaturityDateCashProposeDeal.PaymentEntityLocColumn),String)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectByMaturityDateCashProposeDeal.PaymentEntityLocColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' CType converts the numeric object the cell holds to Integer. A stored Int32 of 1
            ''' returns 1, while a wider stored value above 2147483647 would raise OverflowException
            ''' rather than wrap.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FoCshProposeAccruedValuation() As Integer
                Get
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
            Inherits System.Data.DataRow
            
            ''' <summary>
            ''' Holds the owning typed table, set once in the constructor below, so the getters and
            ''' the IsXNull and SetXNull methods all use the same column objects without recasting.
            ''' </summary>
            Private tablespFOAAATrnProcess As spFOAAATrnProcessDataTable
            
            ''' <summary>
            ''' Like the other row classes, this constructor is reachable only with a
            ''' DataRowBuilder, so rows are created by their table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
                MyBase.New(rb)
                ' The cast runs after the base constructor has bound the row to its table. It
                ' fails with InvalidCastException if that table is not a
                ' spFOAAATrnProcessDataTable.
                Me.tablespFOAAATrnProcess = CType(Me.Table,spFOAAATrnProcessDataTable)
            End Sub
            
            ''' <summary>
            ''' Unlike the other getters in this class, qTempTrnID has no Try block and no
            ''' IsqTempTrnIDNull partner, so a DBNull here throws the plain InvalidCastException
            ''' from CType.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qTempTrnID() As String
                Get
                    Return CType(Me(Me.tablespFOAAATrnProcess.qTempTrnIDColumn),String)
                End Get
                Set
                    Me(Me.tablespFOAAATrnProcess.qTempTrnIDColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qUploadID() As String
                Get
                    ' The Try wraps only the read. CType on a DBNull cell throws
                    ' InvalidCastException, and the Catch turns it into a StrongTypingException
                    ' that names the column and table and keeps the original as InnerException.
                    Try 
                        Return CType(Me(Me.tablespFOAAATrnProcess.qUploadIDColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'qUploadID' in table 'spFOAAATrnProcess' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The setter stores a String value; SetqUploadIDNull below is the way these
                    ' accessors write DBNull into this cell.
                    Me(Me.tablespFOAAATrnProcess.qUploadIDColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Msg() As String
                Get
                    Try 
                        Return CType(Me(Me.tablespFOAAATrnProcess.MsgColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'Msg' in table 'spFOAAATrnProcess' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablespFOAAATrnProcess.MsgColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ErrMsg() As String
                Get
                    ' Msg and ErrMsg are separate cells, so a row may hold either, both or
                    ' neither; test each with its own IsXNull method before reading.
                    Try 
                        Return CType(Me(Me.tablespFOAAATrnProcess.ErrMsgColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'ErrMsg' in table 'spFOAAATrnProcess' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablespFOAAATrnProcess.ErrMsgColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PassFlag() As Integer
                Get
                    ' For this Integer column the guard changes the result type of a failure, not
                    ' the value: a DBNull PassFlag makes CType(DBNull, Integer) throw, so reading
                    ' raises a StrongTypingException instead of returning 0. Call IsPassFlagNull
                    ' first when the cell may be unset.
                    Try 
                        Return CType(Me(Me.tablespFOAAATrnProcess.PassFlagColumn),Integer)
                    Catch e As System.InvalidCastException
                        ' Only InvalidCastException is translated. Other failures from the
                        ' indexer, such as DeletedRowInaccessibleException when the row has been
                        ' deleted, pass through unchanged.
                        Throw New System.Data.StrongTypingException("The value for column 'PassFlag' in table 'spFOAAATrnProcess' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablespFOAAATrnProcess.PassFlagColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qMasterID() As String
                Get
                    Try 
                        Return CType(Me(Me.tablespFOAAATrnProcess.qMasterIDColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'qMasterID' in table 'spFOAAATrnProcess' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablespFOAAATrnProcess.qMasterIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' DataRow.IsNull checks the cell's current version and is True for DBNull. Calling it
            ''' before qUploadID avoids the StrongTypingException that the getter would throw.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqUploadIDNull() As Boolean
                Return Me.IsNull(Me.tablespFOAAATrnProcess.qUploadIDColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqUploadIDNull()
                ' Convert.DBNull is the same object as DBNull.Value. Writing it goes through the
                ' indexer, so column events fire, and a column with AllowDBNull set to False
                ' rejects it with NoNullAllowedException.
                Me(Me.tablespFOAAATrnProcess.qUploadIDColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsMsgNull() As Boolean
                Return Me.IsNull(Me.tablespFOAAATrnProcess.MsgColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetMsgNull()
                ' After this call IsMsgNull returns True and the Msg getter throws until a string
                ' is assigned again.
                Me(Me.tablespFOAAATrnProcess.MsgColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsErrMsgNull() As Boolean
                Return Me.IsNull(Me.tablespFOAAATrnProcess.ErrMsgColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetErrMsgNull()
                Me(Me.tablespFOAAATrnProcess.ErrMsgColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' This pairs with the PassFlag getter. When it returns True, reading PassFlag would
            ''' throw; when it returns False, PassFlag returns the stored Integer.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsPassFlagNull() As Boolean
                Return Me.IsNull(Me.tablespFOAAATrnProcess.PassFlagColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetPassFlagNull()
                ' Clears PassFlag to DBNull. Any later read of PassFlag fails with
                ' StrongTypingException until the setter stores a new Integer.
                Me(Me.tablespFOAAATrnProcess.PassFlagColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqMasterIDNull() As Boolean
                ' Same IsNull test for qMasterID. Use it before the getter, which otherwise
                ' reports a DBNull cell as StrongTypingException.
                Return Me.IsNull(Me.tablespFOAAATrnProcess.qMasterIDColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqMasterIDNull()
                ' Writes DBNull into qMasterID through the indexer, subject to the column's
                ' AllowDBNull setting.
                Me(Me.tablespFOAAATrnProcess.qMasterIDColumn) = System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class pvLorvoVexPositionTrnGetFWDTrnListRow
            Inherits System.Data.DataRow
            
            ''' <summary>
            ''' Stores the owning table in tablepvLorvoVexPositionTrnGetFWDTrnList for the accessors
            ''' below. The base call must come first because Me.Table is only valid after the row is
            ''' bound.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
                MyBase.New(rb)
                ' The cast throws InvalidCastException if the builder belongs to a table of
                ' another type, so this row lives only in a
                ' pvLorvoVexPositionTrnGetFWDTrnListDataTable.
                Me.tablepvLorvoVexPositionTrnGetFWDTrnList = CType(Me.Table,pvLorvoVexPositionTrnGetFWDTrnListDataTable)
            End Sub
            
            ''' <summary>
            ''' Getters in this class have no null guard, so a DBNull cell throws
            ''' InvalidCastException from CType. Test with the base IsNull(column) when a column may
            ''' be empty.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qEventTrxID() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.qEventTrxIDColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.qEventTrxIDColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qTrnCode() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.qTrnCodeColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.qTrnCodeColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qProductType() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.qProductTypeColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.qProductTypeColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Remarks() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.RemarksColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.RemarksColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SettleID() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.SettleIDColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.SettleIDColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SettleGroup() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.SettleGroupColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.SettleGroupColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qVoucherID() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.qVoucherIDColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.qVoucherIDColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MasterBuyID() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.MasterBuyIDColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.MasterBuyIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' qTranMethod is a Short, with a range of -32768 to 32767. With Option Strict Off, an
            ''' Integer of 40000 passed to the setter fails with OverflowException at conversion,
            ''' before the row is touched.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qTranMethod() As Short
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.qTranMethodColumn),Short)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.qTranMethodColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qFundCode() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.qFundCodeColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.qFundCodeColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qCDSAcc() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.qCDSAccColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.qCDSAccColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' TradeDate, ValueDate, PayDate and MaturityDate are four separate Date cells. These
            ''' accessors neither order them nor derive one from another, so setting one leaves the
            ''' others as they were.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TradeDate() As Date
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.TradeDateColumn),Date)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.TradeDateColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ValueDate() As Date
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.ValueDateColumn),Date)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.ValueDateColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PayDate() As Date
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.PayDateColumn),Date)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.PayDateColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MaturityDate() As Date
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.MaturityDateColumn),Date)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.MaturityDateColumn) = value
                End Set
            End Property
        End Class
        
    End Class
End Namespace
