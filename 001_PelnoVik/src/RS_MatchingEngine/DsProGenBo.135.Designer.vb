Option Strict Off
Option Explicit On

Namespace RS_MatchingEngine
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class sp_EodPriceCheckIRSRow
        Inherits Global.System.Data.DataRow
        
        Private tablesp_EodPriceCheckIRS As sp_EodPriceCheckIRSDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPassFlagNull()
            Me(Me.tablesp_EodPriceCheckIRS.PassFlagColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMessageNull() As Boolean
            Return Me.IsNull(Me.tablesp_EodPriceCheckIRS.MessageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMessageNull()
            Me(Me.tablesp_EodPriceCheckIRS.MessageColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class sp_EodZeroPriceCheckPDTRow
        Inherits Global.System.Data.DataRow
        
        Private tablesp_EodZeroPriceCheckPDT As sp_EodZeroPriceCheckPDTDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesp_EodZeroPriceCheckPDT = CType(Me.Table,sp_EodZeroPriceCheckPDTDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TestMessage() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_EodZeroPriceCheckPDT.TestMessageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TestMessage' in table 'sp_EodZeroPriceCheckPDT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_EodZeroPriceCheckPDT.TestMessageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTestMessageNull() As Boolean
            Return Me.IsNull(Me.tablesp_EodZeroPriceCheckPDT.TestMessageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTestMessageNull()
            Me(Me.tablesp_EodZeroPriceCheckPDT.TestMessageColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class LorvoVexMasterExtHstRow
        Inherits Global.System.Data.DataRow
        
        Private tableLorvoVexMasterExtHst As LorvoVexMasterExtHstDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableLorvoVexMasterExtHst = CType(Me.Table,LorvoVexMasterExtHstDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qMasterFlag() As Integer
            Get
                Return CType(Me(Me.tableLorvoVexMasterExtHst.qMasterFlagColumn),Integer)
            End Get
            Set
                Me(Me.tableLorvoVexMasterExtHst.qMasterFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HistoryDate() As Date
            Get
                Return CType(Me(Me.tableLorvoVexMasterExtHst.HistoryDateColumn),Date)
            End Get
            Set
                Me(Me.tableLorvoVexMasterExtHst.HistoryDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qMasterID() As String
            Get
                Return CType(Me(Me.tableLorvoVexMasterExtHst.qMasterIDColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexMasterExtHst.qMasterIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qLoanAccCode() As String
            Get
                Return CType(Me(Me.tableLorvoVexMasterExtHst.qLoanAccCodeColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexMasterExtHst.qLoanAccCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IntEarned() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexMasterExtHst.IntEarnedColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexMasterExtHst.IntEarnedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IntPaid() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexMasterExtHst.IntPaidColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexMasterExtHst.IntPaidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IntCapitalise() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexMasterExtHst.IntCapitaliseColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexMasterExtHst.IntCapitaliseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PenaltyIntPaid() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexMasterExtHst.PenaltyIntPaidColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexMasterExtHst.PenaltyIntPaidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExpensePaid() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexMasterExtHst.ExpensePaidColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexMasterExtHst.ExpensePaidColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class pvLorvoVexPositionMstExtHstRow
        Inherits Global.System.Data.DataRow
        
        Private tablepvLorvoVexPositionMstExtHst As pvLorvoVexPositionMstExtHstDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablepvLorvoVexPositionMstExtHst = CType(Me.Table,pvLorvoVexPositionMstExtHstDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qMasterFlag() As Integer
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.qMasterFlagColumn),Integer)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstExtHst.qMasterFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HistoryDate() As Date
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.HistoryDateColumn),Date)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstExtHst.HistoryDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qMasterID() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.qMasterIDColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstExtHst.qMasterIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qProductType() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.qProductTypeColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstExtHst.qProductTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PurchaseDate() As Date
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.PurchaseDateColumn),Date)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstExtHst.PurchaseDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MarketValueDate() As Date
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.MarketValueDateColumn),Date)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstExtHst.MarketValueDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MaturityDate() As Date
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.MaturityDateColumn),Date)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstExtHst.MaturityDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstExtHst.qFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.qStockCodeColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstExtHst.qStockCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ParcelID() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.ParcelIDColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstExtHst.ParcelIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnitFaceValue() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.UnitFaceValueColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstExtHst.UnitFaceValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CostSC() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.CostSCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstExtHst.CostSCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CostFC() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.CostFCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstExtHst.CostFCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DevCostFC() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.DevCostFCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstExtHst.DevCostFCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Status() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.StatusColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstExtHst.StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BookValue() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.BookValueColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstExtHst.BookValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BookValue1Int() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.BookValue1IntColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstExtHst.BookValue1IntColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MarketValueSC() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.MarketValueSCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstExtHst.MarketValueSCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MarketValueFC() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.MarketValueFCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstExtHst.MarketValueFCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RefMarketValueFC() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.RefMarketValueFCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstExtHst.RefMarketValueFCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LastMarketValue() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.LastMarketValueColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstExtHst.LastMarketValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExchgRate() As Double
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.ExchgRateColumn),Double)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstExtHst.ExchgRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnrealisedGainsStock() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.UnrealisedGainsStockColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstExtHst.UnrealisedGainsStockColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DRGainsStock() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.DRGainsStockColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstExtHst.DRGainsStockColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRGainsStock() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.CRGainsStockColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstExtHst.CRGainsStockColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnrealisedGainsExchg() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.UnrealisedGainsExchgColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstExtHst.UnrealisedGainsExchgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DRGainsExchg() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.DRGainsExchgColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstExtHst.DRGainsExchgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRGainsExchg() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.CRGainsExchgColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstExtHst.CRGainsExchgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TIncome() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.TIncomeColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstExtHst.TIncomeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TRealisedGain() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.TRealisedGainColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstExtHst.TRealisedGainColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TRealisedGainFX() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.TRealisedGainFXColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstExtHst.TRealisedGainFXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TUnrealisedGainsStock() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.TUnrealisedGainsStockColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstExtHst.TUnrealisedGainsStockColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TUnrealisedGainsExchg() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.TUnrealisedGainsExchgColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstExtHst.TUnrealisedGainsExchgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValGains() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.ValGainsColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstExtHst.ValGainsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CheckValReturn() As Double
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.CheckValReturnColumn),Double)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstExtHst.CheckValReturnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Ratio() As Double
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.RatioColumn),Double)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstExtHst.RatioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PriceCurr() As Double
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.PriceCurrColumn),Double)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstExtHst.PriceCurrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PurchaseYTM() As Double
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.PurchaseYTMColumn),Double)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstExtHst.PurchaseYTMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValueYTM() As Double
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.ValueYTMColumn),Double)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstExtHst.ValueYTMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccruedInterest() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.AccruedInterestColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstExtHst.AccruedInterestColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DRAccruedInt() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.DRAccruedIntColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstExtHst.DRAccruedIntColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRAccruedInt() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.CRAccruedIntColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstExtHst.CRAccruedIntColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
