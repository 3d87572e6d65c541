Namespace RS_SysaVel
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class LorvoVexDailyTrialBalanceMstRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TBDate() As Date
            Get
                Return CType(Me(Me.tableLorvoVexDailyTrialBalanceMst.TBDateColumn),Date)
            End Get
            Set
                Me(Me.tableLorvoVexDailyTrialBalanceMst.TBDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GLCode() As String
            Get
                Return CType(Me(Me.tableLorvoVexDailyTrialBalanceMst.GLCodeColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexDailyTrialBalanceMst.GLCodeColumn) = value
            End Set
        End Property
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCurrencyCode() As String
            Get
                Return CType(Me(Me.tableLorvoVexDailyTrialBalanceMst.qCurrencyCodeColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexDailyTrialBalanceMst.qCurrencyCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ShortGL() As String
            Get
                Return CType(Me(Me.tableLorvoVexDailyTrialBalanceMst.ShortGLColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexDailyTrialBalanceMst.ShortGLColumn) = value
            End Set
        End Property
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DebitAmt() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexDailyTrialBalanceMst.DebitAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexDailyTrialBalanceMst.DebitAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreditAmt() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexDailyTrialBalanceMst.CreditAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexDailyTrialBalanceMst.CreditAmtColumn) = value
            End Set
        End Property
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableLorvoVexDailyTrialBalanceMst.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableLorvoVexDailyTrialBalanceMst.KeyInDateColumn) = value
            End Set
        End Property
        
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
        
        Private tablepLorvoVexPositionMstHstSelectByMaturityDateCashProposeDeal As pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablepLorvoVexPositionMstHstSelectByMaturityDateCashProposeDeal = CType(Me.Table,pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealDataTable)
        End Sub
        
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
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectByMaturityDateCashProposeDeal.PurchaseDateColumn),Date)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectByMaturityDateCashProposeDeal.PurchaseDateColumn) = value
            End Set
        End Property
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
        Inherits Global.System.Data.DataRow
        
        Private tablespFOAAATrnProcess As spFOAAATrnProcessDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablespFOAAATrnProcess = CType(Me.Table,spFOAAATrnProcessDataTable)
        End Sub
        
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
                Try 
                    Return CType(Me(Me.tablespFOAAATrnProcess.qUploadIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qUploadID' in table 'spFOAAATrnProcess' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespFOAAATrnProcess.qUploadIDColumn) = value
            End Set
        End Property
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PassFlag() As Integer
            Get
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqUploadIDNull() As Boolean
            Return Me.IsNull(Me.tablespFOAAATrnProcess.qUploadIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqUploadIDNull()
            Me(Me.tablespFOAAATrnProcess.qUploadIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMsgNull() As Boolean
            Return Me.IsNull(Me.tablespFOAAATrnProcess.MsgColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMsgNull()
            Me(Me.tablespFOAAATrnProcess.MsgColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsErrMsgNull() As Boolean
            Return Me.IsNull(Me.tablespFOAAATrnProcess.ErrMsgColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetErrMsgNull()
            Me(Me.tablespFOAAATrnProcess.ErrMsgColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPassFlagNull() As Boolean
            Return Me.IsNull(Me.tablespFOAAATrnProcess.PassFlagColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPassFlagNull()
            Me(Me.tablespFOAAATrnProcess.PassFlagColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqMasterIDNull() As Boolean
            Return Me.IsNull(Me.tablespFOAAATrnProcess.qMasterIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqMasterIDNull()
            Me(Me.tablespFOAAATrnProcess.qMasterIDColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class pvLorvoVexPositionTrnGetFWDTrnListRow
        Inherits Global.System.Data.DataRow
        
        Private tablepvLorvoVexPositionTrnGetFWDTrnList As pvLorvoVexPositionTrnGetFWDTrnListDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablepvLorvoVexPositionTrnGetFWDTrnList = CType(Me.Table,pvLorvoVexPositionTrnGetFWDTrnListDataTable)
        End Sub
        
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
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.MaturityDateColumn),Date)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.MaturityDateColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
