Namespace RS_MatchingEngine
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class v_LorvoVexSettlementTrnReversalRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RevDate() As Date
            Get
                Return CType(Me(Me.tablev_LorvoVexSettlementTrnReversal.RevDateColumn),Date)
            End Get
            Set
                Me(Me.tablev_LorvoVexSettlementTrnReversal.RevDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qEventTrxID() As String
            Get
                Return CType(Me(Me.tablev_LorvoVexSettlementTrnReversal.qEventTrxIDColumn),String)
            End Get
            Set
                Me(Me.tablev_LorvoVexSettlementTrnReversal.qEventTrxIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Remarks() As String
            Get
                Return CType(Me(Me.tablev_LorvoVexSettlementTrnReversal.RemarksColumn),String)
            End Get
            Set
                Me(Me.tablev_LorvoVexSettlementTrnReversal.RemarksColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tablev_LorvoVexSettlementTrnReversal.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tablev_LorvoVexSettlementTrnReversal.qFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCurrencyCode() As String
            Get
                Return CType(Me(Me.tablev_LorvoVexSettlementTrnReversal.qCurrencyCodeColumn),String)
            End Get
            Set
                Me(Me.tablev_LorvoVexSettlementTrnReversal.qCurrencyCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCPCode() As String
            Get
                Return CType(Me(Me.tablev_LorvoVexSettlementTrnReversal.qCPCodeColumn),String)
            End Get
            Set
                Me(Me.tablev_LorvoVexSettlementTrnReversal.qCPCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qPaymentModeID() As String
            Get
                Return CType(Me(Me.tablev_LorvoVexSettlementTrnReversal.qPaymentModeIDColumn),String)
            End Get
            Set
                Me(Me.tablev_LorvoVexSettlementTrnReversal.qPaymentModeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettleBankAcc() As String
            Get
                Return CType(Me(Me.tablev_LorvoVexSettlementTrnReversal.SettleBankAccColumn),String)
            End Get
            Set
                Me(Me.tablev_LorvoVexSettlementTrnReversal.SettleBankAccColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BankedAmt() As Decimal
            Get
                Return CType(Me(Me.tablev_LorvoVexSettlementTrnReversal.BankedAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tablev_LorvoVexSettlementTrnReversal.BankedAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BankGL() As String
            Get
                Return CType(Me(Me.tablev_LorvoVexSettlementTrnReversal.BankGLColumn),String)
            End Get
            Set
                Me(Me.tablev_LorvoVexSettlementTrnReversal.BankGLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettleAmt() As Decimal
            Get
                Return CType(Me(Me.tablev_LorvoVexSettlementTrnReversal.SettleAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tablev_LorvoVexSettlementTrnReversal.SettleAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettleGL() As String
            Get
                Return CType(Me(Me.tablev_LorvoVexSettlementTrnReversal.SettleGLColumn),String)
            End Get
            Set
                Me(Me.tablev_LorvoVexSettlementTrnReversal.SettleGLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FXGainsAmt() As Decimal
            Get
                Return CType(Me(Me.tablev_LorvoVexSettlementTrnReversal.FXGainsAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tablev_LorvoVexSettlementTrnReversal.FXGainsAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FXGainsGL() As String
            Get
                Return CType(Me(Me.tablev_LorvoVexSettlementTrnReversal.FXGainsGLColumn),String)
            End Get
            Set
                Me(Me.tablev_LorvoVexSettlementTrnReversal.FXGainsGLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FCSettAmt() As Decimal
            Get
                Return CType(Me(Me.tablev_LorvoVexSettlementTrnReversal.FCSettAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tablev_LorvoVexSettlementTrnReversal.FCSettAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FCSettGL() As String
            Get
                Return CType(Me(Me.tablev_LorvoVexSettlementTrnReversal.FCSettGLColumn),String)
            End Get
            Set
                Me(Me.tablev_LorvoVexSettlementTrnReversal.FCSettGLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FCSettCostAmt() As Decimal
            Get
                Return CType(Me(Me.tablev_LorvoVexSettlementTrnReversal.FCSettCostAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tablev_LorvoVexSettlementTrnReversal.FCSettCostAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FCSettCostGL() As String
            Get
                Return CType(Me(Me.tablev_LorvoVexSettlementTrnReversal.FCSettCostGLColumn),String)
            End Get
            Set
                Me(Me.tablev_LorvoVexSettlementTrnReversal.FCSettCostGLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PaymentRef() As String
            Get
                Return CType(Me(Me.tablev_LorvoVexSettlementTrnReversal.PaymentRefColumn),String)
            End Get
            Set
                Me(Me.tablev_LorvoVexSettlementTrnReversal.PaymentRefColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property VoucherNo() As String
            Get
                Return CType(Me(Me.tablev_LorvoVexSettlementTrnReversal.VoucherNoColumn),String)
            End Get
            Set
                Me(Me.tablev_LorvoVexSettlementTrnReversal.VoucherNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TrialBalanceRef() As String
            Get
                Return CType(Me(Me.tablev_LorvoVexSettlementTrnReversal.TrialBalanceRefColumn),String)
            End Get
            Set
                Me(Me.tablev_LorvoVexSettlementTrnReversal.TrialBalanceRefColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ReversalFlag() As Short
            Get
                Return CType(Me(Me.tablev_LorvoVexSettlementTrnReversal.ReversalFlagColumn),Short)
            End Get
            Set
                Me(Me.tablev_LorvoVexSettlementTrnReversal.ReversalFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RoundAdj() As Decimal
            Get
                Return CType(Me(Me.tablev_LorvoVexSettlementTrnReversal.RoundAdjColumn),Decimal)
            End Get
            Set
                Me(Me.tablev_LorvoVexSettlementTrnReversal.RoundAdjColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tablev_LorvoVexSettlementTrnReversal.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tablev_LorvoVexSettlementTrnReversal.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tablev_LorvoVexSettlementTrnReversal.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tablev_LorvoVexSettlementTrnReversal.KeyInByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                Return CType(Me(Me.tablev_LorvoVexSettlementTrnReversal.qStockCodeColumn),String)
            End Get
            Set
                Me(Me.tablev_LorvoVexSettlementTrnReversal.qStockCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qProductType() As String
            Get
                Return CType(Me(Me.tablev_LorvoVexSettlementTrnReversal.qProductTypeColumn),String)
            End Get
            Set
                Me(Me.tablev_LorvoVexSettlementTrnReversal.qProductTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qTrnCode() As String
            Get
                Return CType(Me(Me.tablev_LorvoVexSettlementTrnReversal.qTrnCodeColumn),String)
            End Get
            Set
                Me(Me.tablev_LorvoVexSettlementTrnReversal.qTrnCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TrnDesc() As String
            Get
                Return CType(Me(Me.tablev_LorvoVexSettlementTrnReversal.TrnDescColumn),String)
            End Get
            Set
                Me(Me.tablev_LorvoVexSettlementTrnReversal.TrnDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EventID() As String
            Get
                Return CType(Me(Me.tablev_LorvoVexSettlementTrnReversal.EventIDColumn),String)
            End Get
            Set
                Me(Me.tablev_LorvoVexSettlementTrnReversal.EventIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FCProceed() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablev_LorvoVexSettlementTrnReversal.FCProceedColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FCProceed' in table 'v_LorvoVexSettlementTrnReversal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablev_LorvoVexSettlementTrnReversal.FCProceedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BCC() As String
            Get
                Return CType(Me(Me.tablev_LorvoVexSettlementTrnReversal.BCCColumn),String)
            End Get
            Set
                Me(Me.tablev_LorvoVexSettlementTrnReversal.BCCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TrnRemark() As String
            Get
                Return CType(Me(Me.tablev_LorvoVexSettlementTrnReversal.TrnRemarkColumn),String)
            End Get
            Set
                Me(Me.tablev_LorvoVexSettlementTrnReversal.TrnRemarkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFCProceedNull() As Boolean
            Return Me.IsNull(Me.tablev_LorvoVexSettlementTrnReversal.FCProceedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFCProceedNull()
            Me(Me.tablev_LorvoVexSettlementTrnReversal.FCProceedColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class pvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStockRow
        Inherits Global.System.Data.DataRow
        
        Private tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock As pvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStockDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock = CType(Me.Table,pvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStockDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qMasterFlag() As Integer
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.qMasterFlagColumn),Integer)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.qMasterFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HistoryDate() As Date
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.HistoryDateColumn),Date)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.HistoryDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qMasterID() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.qMasterIDColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.qMasterIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qProductType() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.qProductTypeColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.qProductTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PurchaseDate() As Date
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.PurchaseDateColumn),Date)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.PurchaseDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MarketValueDate() As Date
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.MarketValueDateColumn),Date)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.MarketValueDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MaturityDate() As Date
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.MaturityDateColumn),Date)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.MaturityDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.qFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.qStockCodeColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.qStockCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ParcelID() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.ParcelIDColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.ParcelIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnitFaceValue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.UnitFaceValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UnitFaceValue' in table 'pvLorvoVexPositionMstHstSelectCurrentFWDHol"& _ 
                            "dingByStock' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.UnitFaceValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CostSC() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.CostSCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.CostSCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CostFC() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.CostFCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.CostFCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DevCostFC() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.DevCostFCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.DevCostFCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Status() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.StatusColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BookValue() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.BookValueColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.BookValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BookValue1Int() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.BookValue1IntColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.BookValue1IntColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MarketValueSC() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.MarketValueSCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.MarketValueSCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MarketValueFC() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.MarketValueFCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.MarketValueFCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RefMarketValueFC() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.RefMarketValueFCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.RefMarketValueFCColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
