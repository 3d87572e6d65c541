' Typed row accessors for three tables nested in DsProGenBo: each property reads or writes one
' column of the underlying DataRow through the column object held by the row's typed table
' reference. Reads go through CType, and Option Strict Off lets each setter hand its typed value
' to the untyped DataRow indexer without an explicit conversion. Rows of spFOAAATrnProcess and
' pvLorvoVexPositionTrnGetFWDTrnList get that table reference in a Friend constructor fed by a
' DataRowBuilder, so every accessor depends on that cast having succeeded. In
' spFOAAATrnProcessRow, the getters for the columns that have null helpers turn a failed cast into
' a StrongTypingException and pair with IsXNull/SetXNull methods, so callers test IsXNull before
' reading. Every other getter lets the conversion exception reach the caller unchanged.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_ExcelReport
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRow
            Inherits DataRow
            
            ''' <summary>
            ''' DebuggerNonUserCode makes a Just My Code debugger step over these accessors, so a
            ''' breakpoint belongs in the calling code, not here.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qFundCode() As String
                Get
                    ' No Try/Catch wraps this cast, so a DBNull in qFundCode comes back as the raw
                    ' InvalidCastException from the conversion, not a StrongTypingException as in
                    ' spFOAAATrnProcessRow.
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectByMaturityDateCashProposeDeal.qFundCodeColumn),String)
                End Get
                Set
                    ' Writing through the DataRow indexer lets the column convert and validate the
                    ' value and raises the table's column-change events; a row already in the
                    ' table moves from Unchanged to Modified.
                    Me(Me.tablepLorvoVexPositionMstHstSelectByMaturityDateCashProposeDeal.qFundCodeColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qStockCode() As String
                Get
                    ' The same unwrapped cast applies, so check the column for DBNull through the
                    ' DataRow's own IsNull before reading if it can be empty.
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectByMaturityDateCashProposeDeal.qStockCodeColumn),String)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectByMaturityDateCashProposeDeal.qStockCodeColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UnitFaceValue() As Decimal
                Get
                    ' Decimal keeps base-10 amounts exact: a stored 1000.10 reads back as exactly
                    ' 1000.10. Sums of face values therefore do not drift the way Double sums can.
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectByMaturityDateCashProposeDeal.UnitFaceValueColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectByMaturityDateCashProposeDeal.UnitFaceValueColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PurchaseYTM() As Double
                Get
                    ' The yield is read as Double, so values such as 0.1 are held only
                    ' approximately; compare with a tolerance rather than with =.
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectByMaturityDateCashProposeDeal.PurchaseYTMColumn),Double)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectByMaturityDateCashProposeDeal.PurchaseYTMColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ExchgRate() As Double
                Get
                    ' The exchange rate is also a Double. Multiplying it by the Decimal
                    ' UnitFaceValue needs an explicit conversion of one side to keep the result's
                    ' type predictable.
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
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MaturityDate() As Date
                Get
                    ' The returned Date keeps any time of day stored in the column. A comparison
                    ' with a date-only value may need .Date on both sides.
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
                    ' PurchaseDate has no null guard either, so a row whose purchase date is
                    ' DBNull throws here instead of returning a default date.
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
                    ' String columns come back exactly as stored, with no trimming or case change,
                    ' so padded values from the source must be trimmed by the caller before
                    ' matching.
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectByMaturityDateCashProposeDeal.PaymentEntityLocColumn),String)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectByMaturityDateCashProposeDeal.PaymentEntityLocColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FoCshProposeAccruedValuation() As Integer
                Get
                    ' CType unboxes a stored Int32 directly. If the column stores another numeric
                    ' type, the conversion rounds or throws OverflowException when the value does
                    ' not fit in Integer.
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectByMaturityDateCashProposeDeal.FoCshProposeAccruedValuationColumn),Integer)
                End Get
                Set
                    ' The Integer is boxed into the indexer, and the column converts it to its own
                    ' data type or throws ArgumentException if it cannot.
                    Me(Me.tablepLorvoVexPositionMstHstSelectByMaturityDateCashProposeDeal.FoCshProposeAccruedValuationColumn) = value
                End Set
            End Property
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class spFOAAATrnProcessRow
            Inherits DataRow
            
            ''' <summary>
            ''' Holds the owning table cast to its typed form once, so every accessor reaches column
            ''' objects such as qUploadIDColumn without recasting Me.Table on each call.
            ''' </summary>
            Private tablespFOAAATrnProcess As spFOAAATrnProcessDataTable
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As DataRowBuilder)
                ' DataRowBuilder carries the owning table and the record slot. The base
                ' constructor must run first because Me.Table is only available after it.
                MyBase.New(rb)
                ' The cast throws InvalidCastException if the builder's table is not a
                ' spFOAAATrnProcessDataTable, so these rows can only be created for that table.
                ' The Friend constructor keeps creation inside the assembly.
                Me.tablespFOAAATrnProcess = CType(Me.Table,spFOAAATrnProcessDataTable)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qTempTrnID() As String
                Get
                    ' qTempTrnID is the one property in this class with neither a Try/Catch nor an
                    ' Is/Set null helper. A DBNull here reaches the caller as the plain cast
                    ' exception.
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
                    Try 
                        ' The Try exists because CType of DBNull to String throws
                        ' InvalidCastException, and the Catch turns that into a message naming the
                        ' column and table.
                        Return CType(Me(Me.tablespFOAAATrnProcess.qUploadIDColumn),String)
                    Catch e As InvalidCastException
                        ' The InvalidCastException is passed as the inner exception, so the
                        ' original conversion detail remains visible when logging
                        ' StrongTypingException.
                        Throw New StrongTypingException("The value for column 'qUploadID' in table 'spFOAAATrnProcess' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Setting a String never stores DBNull. To clear the column, call
                    ' SetqUploadIDNull instead of assigning an empty string, which IsqUploadIDNull
                    ' would report as not null.
                    Me(Me.tablespFOAAATrnProcess.qUploadIDColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Msg() As String
                Get
                    Try 
                        ' Same guard as qUploadID: read IsMsgNull first, because a missing message
                        ' throws here rather than returning Nothing or an empty string.
                        Return CType(Me(Me.tablespFOAAATrnProcess.MsgColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'Msg' in table 'spFOAAATrnProcess' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Assigning a message makes IsMsgNull return False from then on, until
                    ' SetMsgNull puts DBNull back.
                    Me(Me.tablespFOAAATrnProcess.MsgColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ErrMsg() As String
                Get
                    Try 
                        ' ErrMsg follows the same pattern, and it is read independently of Msg.
                        ' Both columns can hold values at once or both be DBNull.
                        Return CType(Me(Me.tablespFOAAATrnProcess.ErrMsgColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'ErrMsg' in table 'spFOAAATrnProcess' is DBNull.", e)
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
                    Try 
                        ' The Catch covers only InvalidCastException. If a non-null value is too
                        ' large for Integer, the OverflowException from the conversion is not
                        ' wrapped and reaches the caller as is.
                        Return CType(Me(Me.tablespFOAAATrnProcess.PassFlagColumn),Integer)
                    Catch e As InvalidCastException
                        ' For example, after SetPassFlagNull, IsPassFlagNull returns True and this
                        ' line is reached. After PassFlag = 1, IsPassFlagNull returns False and
                        ' the getter returns 1.
                        Throw New StrongTypingException("The value for column 'PassFlag' in table 'spFOAAATrnProcess' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' An Integer can never carry DBNull, so assigning PassFlag always leaves a
                    ' real number in the column. SetPassFlagNull is the only way to clear it.
                    Me(Me.tablespFOAAATrnProcess.PassFlagColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qMasterID() As String
                Get
                    Try 
                        ' qMasterID uses the same Try/Catch, so the same IsqMasterIDNull check
                        ' before reading applies.
                        Return CType(Me(Me.tablespFOAAATrnProcess.qMasterIDColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'qMasterID' in table 'spFOAAATrnProcess' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablespFOAAATrnProcess.qMasterIDColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqUploadIDNull() As Boolean
                ' IsNull is given the DataColumn object rather than the column name, which skips a
                ' name lookup on each call. It reads the current version of the row.
                Return Me.IsNull(Me.tablespFOAAATrnProcess.qUploadIDColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqUploadIDNull()
                ' Convert.DBNull is DBNull.Value, the marker that IsqUploadIDNull tests for. Once
                ' it is stored, the qUploadID getter throws until a string is assigned again.
                Me(Me.tablespFOAAATrnProcess.qUploadIDColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsMsgNull() As Boolean
                ' Use this test before calling the Msg getter, whose DBNull case throws instead of
                ' returning a value.
                Return Me.IsNull(Me.tablespFOAAATrnProcess.MsgColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetMsgNull()
                ' Like the typed setters, this goes through the indexer, so it raises
                ' column-change events and marks an attached row Modified.
                Me(Me.tablespFOAAATrnProcess.MsgColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsErrMsgNull() As Boolean
                ' ErrMsg has its own test. A DBNull Msg says nothing about ErrMsg, and the reverse
                ' holds too.
                Return Me.IsNull(Me.tablespFOAAATrnProcess.ErrMsgColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetErrMsgNull()
                ' Clearing ErrMsg leaves Msg and PassFlag untouched, so each column has to be
                ' reset on its own.
                Me(Me.tablespFOAAATrnProcess.ErrMsgColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsPassFlagNull() As Boolean
                ' PassFlag is an Integer property, so this test is the only way to tell an unset
                ' flag from a stored 0; the getter throws for DBNull rather than returning 0.
                Return Me.IsNull(Me.tablespFOAAATrnProcess.PassFlagColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetPassFlagNull()
                ' After this call PassFlag reads throw StrongTypingException until an Integer is
                ' assigned again.
                Me(Me.tablespFOAAATrnProcess.PassFlagColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqMasterIDNull() As Boolean
                ' Test before reading qMasterID, whose getter throws on DBNull.
                Return Me.IsNull(Me.tablespFOAAATrnProcess.qMasterIDColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqMasterIDNull()
                ' Stores DBNull in qMasterID and leaves the other columns of the row as they are.
                Me(Me.tablespFOAAATrnProcess.qMasterIDColumn) = System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class pvLorvoVexPositionTrnGetFWDTrnListRow
            Inherits DataRow
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As DataRowBuilder)
                ' Runs the DataRow base setup from the builder, and only then does Me.Table return
                ' the owning table for the cast below.
                MyBase.New(rb)
                ' Same rule as the other row: the cast fails unless the builder's table is a
                ' pvLorvoVexPositionTrnGetFWDTrnListDataTable.
                Me.tablepvLorvoVexPositionTrnGetFWDTrnList = CType(Me.Table,pvLorvoVexPositionTrnGetFWDTrnListDataTable)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qEventTrxID() As String
                Get
                    ' None of the accessors in this row catch the cast exception. A DBNull in any
                    ' column surfaces as InvalidCastException from the conversion, and this row
                    ' has no IsXNull helpers.
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.qEventTrxIDColumn),String)
                End Get
                Set
                    ' The indexer assignment validates against the column, such as MaxLength for
                    ' string columns when set, and can throw ArgumentException before any value is
                    ' stored.
                    Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.qEventTrxIDColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qTrnCode() As String
                Get
                    ' The transaction code is returned as stored, and any comparison the caller
                    ' makes against it is case- and whitespace-sensitive under ordinary String
                    ' equality.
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
                    ' SettleID and SettleGroup are separate columns. Changing one does not update
                    ' the other, so keep them consistent when editing both.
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
                    ' MasterBuyID is read with the same unguarded cast. Rows without a master buy
                    ' reference need a DBNull check through the DataRow before this property is
                    ' used.
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.MasterBuyIDColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.MasterBuyIDColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qTranMethod() As Short
                Get
                    ' CType narrows to Short. A stored 3 returns 3S, but if the column holds a
                    ' wider integer such as 40000, the conversion throws OverflowException.
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.qTranMethodColumn),Short)
                End Get
                Set
                    ' The Short is widened as needed by the column on assignment, so any Short
                    ' value can be written even where reading a wide stored value would overflow.
                    Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.qTranMethodColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qFundCode() As String
                Get
                    ' This qFundCode belongs to this row's own table and has no link to the
                    ' qFundCode of pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRow.
                    ' Matching the two is up to the caller.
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
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TradeDate() As Date
                Get
                    ' TradeDate, ValueDate, PayDate, MaturityDate, AccDate and RevDate are read
                    ' separately, and no ordering among them is checked here. A RevDate earlier
                    ' than TradeDate, for example, is returned as stored.
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.TradeDateColumn),Date)
                End Get
                Set
                    ' A Date value can never be DBNull, so assigning any date property always
                    ' stores a real date. Clearing it needs a direct DBNull write through the
                    ' DataRow indexer.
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
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AccDate() As Date
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.AccDateColumn),Date)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.AccDateColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property RevDate() As Date
                Get
                    ' RevDate is unguarded like the other dates, so a row with no reversal date
                    ' stored as DBNull throws on read.
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.RevDateColumn),Date)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.RevDateColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qAssetAccType() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.qAssetAccTypeColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.qAssetAccTypeColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qCPCode() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.qCPCodeColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.qCPCodeColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TranPrice() As Double
                Get
                    ' Prices are Double values, so a stored 99.95 may print with extra digits.
                    ' Round for display rather than relying on the raw value.
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.TranPriceColumn),Double)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.TranPriceColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property fTranRefPrice() As Double
                Get
                    ' fTranRefPrice is a separate column from TranPrice, and nothing here derives
                    ' one from the other.
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.fTranRefPriceColumn),Double)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.fTranRefPriceColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property WSPrice() As Double
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.WSPriceColumn),Double)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.WSPriceColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property WSYTM() As Double
                Get
                    ' WSYTM is a Double like PurchaseYTM in the first row class, so it likewise
                    ' needs tolerance-based comparisons.
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.WSYTMColumn),Double)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.WSYTMColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property WSProfit() As Decimal
                Get
                    ' WSProfit and WSSettledValue are Decimal, unlike the Double prices above.
                    ' Mixing them in one expression needs an explicit conversion to decide which
                    ' precision the result keeps.
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.WSProfitColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.WSProfitColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property WSSettledValue() As Decimal
                Get
                    ' The settled value is returned as stored. No conversion by SettCurrency or by
                    ' any exchange rate takes place in this accessor.
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.WSSettledValueColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.WSSettledValueColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SettCurrency() As String
                Get
                    ' SettCurrency is a plain string with no validation against a currency list at
                    ' this level, so any text accepted by the column can be stored.
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.SettCurrencyColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.SettCurrencyColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qBankAccNo() As String
                Get
                    ' Like every getter here, the bank account number goes through CType with no
                    ' null guard, so a DBNull value throws instead of giving Nothing.
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.qBankAccNoColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.qBankAccNoColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PaymentEntity() As String
                Get
                    ' PaymentEntity is read as stored and has no tie to PaymentEntityLoc in the
                    ' first row class.
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.PaymentEntityColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.PaymentEntityColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qStockCode() As String
                Get
                    ' The last accessor follows the same unguarded read: check the column for
                    ' DBNull before reading when a row may lack a stock code.
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.qStockCodeColumn),String)
                End Get
                Set
                    ' The assignment passes through the column's own conversion, so a String that
                    ' the column's data type cannot accept throws ArgumentException and leaves the
                    ' old value.
                    Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.qStockCodeColumn) = value
                End Set
            End Property
            
        End Class
        
    End Class
    
End Namespace
