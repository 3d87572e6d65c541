Option Strict Off
Option Explicit On

Namespace RS_LimitEngine
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class pLorvoVexPositionTrnSelectSumGainsRow
        Inherits Global.System.Data.DataRow
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTotTranProceedNull() As Boolean
            Return Me.IsNull(Me.tablepLorvoVexPositionTrnSelectSumGains.TotTranProceedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTotTranProceedNull()
            Me(Me.tablepLorvoVexPositionTrnSelectSumGains.TotTranProceedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTotTranIncomeNull() As Boolean
            Return Me.IsNull(Me.tablepLorvoVexPositionTrnSelectSumGains.TotTranIncomeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTotTranIncomeNull()
            Me(Me.tablepLorvoVexPositionTrnSelectSumGains.TotTranIncomeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTotTranGainsNull() As Boolean
            Return Me.IsNull(Me.tablepLorvoVexPositionTrnSelectSumGains.TotTranGainsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTotTranGainsNull()
            Me(Me.tablepLorvoVexPositionTrnSelectSumGains.TotTranGainsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTotExpensesNull() As Boolean
            Return Me.IsNull(Me.tablepLorvoVexPositionTrnSelectSumGains.TotExpensesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTotExpensesNull()
            Me(Me.tablepLorvoVexPositionTrnSelectSumGains.TotExpensesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTotTranFxGnLNull() As Boolean
            Return Me.IsNull(Me.tablepLorvoVexPositionTrnSelectSumGains.TotTranFxGnLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTotTranFxGnLNull()
            Me(Me.tablepLorvoVexPositionTrnSelectSumGains.TotTranFxGnLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTotTranAmortAccreNull() As Boolean
            Return Me.IsNull(Me.tablepLorvoVexPositionTrnSelectSumGains.TotTranAmortAccreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTotTranAmortAccreNull()
            Me(Me.tablepLorvoVexPositionTrnSelectSumGains.TotTranAmortAccreColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class pLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDRow
        Inherits Global.System.Data.DataRow
        
        Private tablepLorvoVexDailyTrialBalanceMstSelectByRptGrp2ID As pLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablepLorvoVexDailyTrialBalanceMstSelectByRptGrp2ID = CType(Me.Table,pLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TBDate() As Date
            Get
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
            Return Me.IsNull(Me.tablepLorvoVexDailyTrialBalanceMstSelectByRptGrp2ID.TotAmtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTotAmtNull()
            Me(Me.tablepLorvoVexDailyTrialBalanceMstSelectByRptGrp2ID.TotAmtColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class sp_SYSAccCheckingToolRow
        Inherits Global.System.Data.DataRow
        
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
        
        Private tablepLorvoVexPositionTrnCheckTran As pLorvoVexPositionTrnCheckTranDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablepLorvoVexPositionTrnCheckTran = CType(Me.Table,pLorvoVexPositionTrnCheckTranDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Perc() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexPositionTrnCheckTran.PercColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Perc' in table 'pLorvoVexPositionTrnCheckTran' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexPositionTrnCheckTran.PercColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qEventTrxID() As String
            Get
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
                    Return CType(Me(Me.tablepLorvoVexPositionTrnCheckTran.MarketpriceColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Marketprice' in table 'pLorvoVexPositionTrnCheckTran' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexPositionTrnCheckTran.MarketpriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CloseCycle() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexPositionTrnCheckTran.CloseCycleColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CloseCycle' in table 'pLorvoVexPositionTrnCheckTran' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexPositionTrnCheckTran.CloseCycleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Marketvalue() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexPositionTrnCheckTran.MarketvalueColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Marketvalue' in table 'pLorvoVexPositionTrnCheckTran' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexPositionTrnCheckTran.MarketvalueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SCNetProceed() As Decimal
            Get
                Return CType(Me(Me.tablepLorvoVexPositionTrnCheckTran.SCNetProceedColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionTrnCheckTran.SCNetProceedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tablepLorvoVexPositionTrnCheckTran.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionTrnCheckTran.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPercNull() As Boolean
            Return Me.IsNull(Me.tablepLorvoVexPositionTrnCheckTran.PercColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPercNull()
            Me(Me.tablepLorvoVexPositionTrnCheckTran.PercColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMarketpriceNull() As Boolean
            Return Me.IsNull(Me.tablepLorvoVexPositionTrnCheckTran.MarketpriceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMarketpriceNull()
            Me(Me.tablepLorvoVexPositionTrnCheckTran.MarketpriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCloseCycleNull() As Boolean
            Return Me.IsNull(Me.tablepLorvoVexPositionTrnCheckTran.CloseCycleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCloseCycleNull()
            Me(Me.tablepLorvoVexPositionTrnCheckTran.CloseCycleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMarketvalueNull() As Boolean
            Return Me.IsNull(Me.tablepLorvoVexPositionTrnCheckTran.MarketvalueColumn)
        End Function
        
    End Class
    
End Class
End Namespace
