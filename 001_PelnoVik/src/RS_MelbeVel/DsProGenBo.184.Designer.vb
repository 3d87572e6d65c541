Option Strict Off
Option Explicit On

Namespace RS_MelbeVel
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class pv_LorvoVexPositionTrnSelectUnSettleTrnRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BrokerageFee() As Decimal
            Get
                Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.BrokerageFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.BrokerageFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ClearingFee() As Decimal
            Get
                Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.ClearingFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.ClearingFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StampDuty() As Decimal
            Get
                Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.StampDutyColumn),Decimal)
            End Get
            Set
                Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.StampDutyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CustodianFeeCC() As Decimal
            Get
                Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.CustodianFeeCCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.CustodianFeeCCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CustodianFeeFC() As Decimal
            Get
                Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.CustodianFeeFCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.CustodianFeeFCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CustodianCode() As String
            Get
                Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.CustodianCodeColumn),String)
            End Get
            Set
                Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.CustodianCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CustDebitGL() As String
            Get
                Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.CustDebitGLColumn),String)
            End Get
            Set
                Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.CustDebitGLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CustCreditGL() As String
            Get
                Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.CustCreditGLColumn),String)
            End Get
            Set
                Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.CustCreditGLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CustSettleID() As String
            Get
                Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.CustSettleIDColumn),String)
            End Get
            Set
                Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.CustSettleIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CustCurrency() As String
            Get
                Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.CustCurrencyColumn),String)
            End Get
            Set
                Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.CustCurrencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettFlag() As Short
            Get
                Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.SettFlagColumn),Short)
            End Get
            Set
                Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.SettFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ReversalFlag() As Short
            Get
                Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.ReversalFlagColumn),Short)
            End Get
            Set
                Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.ReversalFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qMasterID() As String
            Get
                Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.qMasterIDColumn),String)
            End Get
            Set
                Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.qMasterIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ProcessDate() As Date
            Get
                Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.ProcessDateColumn),Date)
            End Get
            Set
                Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.ProcessDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CrossTrade() As Short
            Get
                Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.CrossTradeColumn),Short)
            End Get
            Set
                Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.CrossTradeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LCD() As Date
            Get
                Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.LCDColumn),Date)
            End Get
            Set
                Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.LCDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NCD() As Date
            Get
                Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.NCDColumn),Date)
            End Get
            Set
                Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.NCDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ParcelID() As String
            Get
                Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.ParcelIDColumn),String)
            End Get
            Set
                Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.ParcelIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DealerKeyInDate() As Date
            Get
                Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.DealerKeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.DealerKeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DealerKeyInBy() As String
            Get
                Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.DealerKeyInByColumn),String)
            End Get
            Set
                Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.DealerKeyInByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.KeyInByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FundName() As String
            Get
                Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.FundNameColumn),String)
            End Get
            Set
                Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.FundNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockName() As String
            Get
                Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.StockNameColumn),String)
            End Get
            Set
                Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.StockNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockCurrency() As String
            Get
                Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.StockCurrencyColumn),String)
            End Get
            Set
                Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.StockCurrencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UTFlag() As Short
            Get
                Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.UTFlagColumn),Short)
            End Get
            Set
                Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.UTFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FundCurrency() As String
            Get
                Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.FundCurrencyColumn),String)
            End Get
            Set
                Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.FundCurrencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExchgRate() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.ExchgRateColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExchgRate' in table 'pv_LorvoVexPositionTrnSelectUnSet"& _ 
                            "tleTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.ExchgRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FCProceed() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.FCProceedColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FCProceed' in table 'pv_LorvoVexPositionTrnSelectUnSettl"& _ 
                            "eTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.FCProceedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CapProcDate() As Date
            Get
                Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.CapProcDateColumn),Date)
            End Get
            Set
                Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.CapProcDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTradeDateNull() As Boolean
            Return Me.IsNull(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.TradeDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTradeDateNull()
            Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.TradeDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsExchgRateNull() As Boolean
            Return Me.IsNull(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.ExchgRateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetExchgRateNull()
            Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.ExchgRateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFCProceedNull() As Boolean
            Return Me.IsNull(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.FCProceedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFCProceedNull()
            Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.FCProceedColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class spFOAAATrnBatchProcessEQTAvgRow
        Inherits Global.System.Data.DataRow
        
        Private tablespFOAAATrnBatchProcessEQTAvg As spFOAAATrnBatchProcessEQTAvgDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablespFOAAATrnBatchProcessEQTAvg = CType(Me.Table,spFOAAATrnBatchProcessEQTAvgDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qTempTrnID() As String
            Get
                Return CType(Me(Me.tablespFOAAATrnBatchProcessEQTAvg.qTempTrnIDColumn),String)
            End Get
            Set
                Me(Me.tablespFOAAATrnBatchProcessEQTAvg.qTempTrnIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qUploadID() As String
            Get
                Try 
                    Return CType(Me(Me.tablespFOAAATrnBatchProcessEQTAvg.qUploadIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qUploadID' in table 'spFOAAATrnBatchProcessEQTAvg' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespFOAAATrnBatchProcessEQTAvg.qUploadIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Msg() As String
            Get
                Try 
                    Return CType(Me(Me.tablespFOAAATrnBatchProcessEQTAvg.MsgColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Msg' in table 'spFOAAATrnBatchProcessEQTAvg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespFOAAATrnBatchProcessEQTAvg.MsgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ErrMsg() As String
            Get
                Try 
                    Return CType(Me(Me.tablespFOAAATrnBatchProcessEQTAvg.ErrMsgColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ErrMsg' in table 'spFOAAATrnBatchProcessEQTAvg' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablespFOAAATrnBatchProcessEQTAvg.ErrMsgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PassFlag() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablespFOAAATrnBatchProcessEQTAvg.PassFlagColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PassFlag' in table 'spFOAAATrnBatchProcessEQTAvg' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespFOAAATrnBatchProcessEQTAvg.PassFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qMasterID() As String
            Get
                Try 
                    Return CType(Me(Me.tablespFOAAATrnBatchProcessEQTAvg.qMasterIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qMasterID' in table 'spFOAAATrnBatchProcessEQTAvg' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespFOAAATrnBatchProcessEQTAvg.qMasterIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqUploadIDNull() As Boolean
            Return Me.IsNull(Me.tablespFOAAATrnBatchProcessEQTAvg.qUploadIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqUploadIDNull()
            Me(Me.tablespFOAAATrnBatchProcessEQTAvg.qUploadIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMsgNull() As Boolean
            Return Me.IsNull(Me.tablespFOAAATrnBatchProcessEQTAvg.MsgColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMsgNull()
            Me(Me.tablespFOAAATrnBatchProcessEQTAvg.MsgColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsErrMsgNull() As Boolean
            Return Me.IsNull(Me.tablespFOAAATrnBatchProcessEQTAvg.ErrMsgColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetErrMsgNull()
            Me(Me.tablespFOAAATrnBatchProcessEQTAvg.ErrMsgColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPassFlagNull() As Boolean
            Return Me.IsNull(Me.tablespFOAAATrnBatchProcessEQTAvg.PassFlagColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPassFlagNull()
            Me(Me.tablespFOAAATrnBatchProcessEQTAvg.PassFlagColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqMasterIDNull() As Boolean
            Return Me.IsNull(Me.tablespFOAAATrnBatchProcessEQTAvg.qMasterIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqMasterIDNull()
            Me(Me.tablespFOAAATrnBatchProcessEQTAvg.qMasterIDColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class sp_BBG_ZALRORENTranCshRow
        Inherits Global.System.Data.DataRow
        
        Private tablesp_BBG_ZALRORENTranCsh As sp_BBG_ZALRORENTranCshDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesp_BBG_ZALRORENTranCsh = CType(Me.Table,sp_BBG_ZALRORENTranCshDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OPERATION_TYPE() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_BBG_ZALRORENTranCsh.OPERATION_TYPEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OPERATION_TYPE' in table 'sp_BBG_ZALRORENTranCsh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_BBG_ZALRORENTranCsh.OPERATION_TYPEColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
