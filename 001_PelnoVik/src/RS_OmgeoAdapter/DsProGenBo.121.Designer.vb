Namespace RS_OmgeoAdapter
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class pvLorvoVexPositionMstHstSelectCurrentUTFHoldingRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NCD() As Date
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.NCDColumn),Date)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.NCDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BndCalc_c() As Double
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.BndCalc_cColumn),Double)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.BndCalc_cColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExFaceValue() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.ExFaceValueColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.ExFaceValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExPreAcq() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.ExPreAcqColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.ExPreAcqColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExPreAcqSC() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.ExPreAcqSCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.ExPreAcqSCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PreAcqSC() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.PreAcqSCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.PreAcqSCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TestValue() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.TestValueColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.TestValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vaHedgeTagKey() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.vaHedgeTagKeyColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.vaHedgeTagKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property iMultiEvtFlag() As Integer
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.iMultiEvtFlagColumn),Integer)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.iMultiEvtFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property fPriceMultiple() As Double
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.fPriceMultipleColumn),Double)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.fPriceMultipleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property fRefPrice() As Double
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.fRefPriceColumn),Double)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.fRefPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property iDelta() As Short
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.iDeltaColumn),Short)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.iDeltaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValFlag() As Integer
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.ValFlagColumn),Integer)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.ValFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Duration() As Double
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.DurationColumn),Double)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.DurationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MaturityProfit() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.MaturityProfitColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.MaturityProfitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FoFV() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.FoFVColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FoFV' in table 'pvLorvoVexPositionMstHstSelectCurrentUTFHolding' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.FoFVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsUnitFaceValueNull() As Boolean
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.UnitFaceValueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetUnitFaceValueNull()
            Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.UnitFaceValueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFoFVNull() As Boolean
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.FoFVColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFoFVNull()
            Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.FoFVColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class sp_UpdateAccTypeRow
        Inherits Global.System.Data.DataRow
        
        Private tablesp_UpdateAccType As sp_UpdateAccTypeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesp_UpdateAccType = CType(Me.Table,sp_UpdateAccTypeDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class sp_EodPriceCheckDLNRow
        Inherits Global.System.Data.DataRow
        
        Private tablesp_EodPriceCheckDLN As sp_EodPriceCheckDLNDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesp_EodPriceCheckDLN = CType(Me.Table,sp_EodPriceCheckDLNDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                Return CType(Me(Me.tablesp_EodPriceCheckDLN.qStockCodeColumn),String)
            End Get
            Set
                Me(Me.tablesp_EodPriceCheckDLN.qStockCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BNDSource() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesp_EodPriceCheckDLN.BNDSourceColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BNDSource' in table 'sp_EodPriceCheckDLN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_EodPriceCheckDLN.BNDSourceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PassFlag() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesp_EodPriceCheckDLN.PassFlagColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PassFlag' in table 'sp_EodPriceCheckDLN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_EodPriceCheckDLN.PassFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Message() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_EodPriceCheckDLN.MessageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Message' in table 'sp_EodPriceCheckDLN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_EodPriceCheckDLN.MessageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBNDSourceNull() As Boolean
            Return Me.IsNull(Me.tablesp_EodPriceCheckDLN.BNDSourceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBNDSourceNull()
            Me(Me.tablesp_EodPriceCheckDLN.BNDSourceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPassFlagNull() As Boolean
            Return Me.IsNull(Me.tablesp_EodPriceCheckDLN.PassFlagColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPassFlagNull()
            Me(Me.tablesp_EodPriceCheckDLN.PassFlagColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMessageNull() As Boolean
            Return Me.IsNull(Me.tablesp_EodPriceCheckDLN.MessageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMessageNull()
            Me(Me.tablesp_EodPriceCheckDLN.MessageColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRow
        Inherits Global.System.Data.DataRow
        
        Private tableLorvoVexPositionTrn_CPListByTradeDate_EQTSBL As LorvoVexPositionTrn_CPListByTradeDate_EQTSBLDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableLorvoVexPositionTrn_CPListByTradeDate_EQTSBL = CType(Me.Table,LorvoVexPositionTrn_CPListByTradeDate_EQTSBLDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCPCode() As String
            Get
                Return CType(Me(Me.tableLorvoVexPositionTrn_CPListByTradeDate_EQTSBL.qCPCodeColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexPositionTrn_CPListByTradeDate_EQTSBL.qCPCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CPName() As String
            Get
                Try 
                    Return CType(Me(Me.tableLorvoVexPositionTrn_CPListByTradeDate_EQTSBL.CPNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CPName' in table 'LorvoVexPositionTrn_CPListByTradeDate_EQTSBL' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLorvoVexPositionTrn_CPListByTradeDate_EQTSBL.CPNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCPNameNull() As Boolean
            Return Me.IsNull(Me.tableLorvoVexPositionTrn_CPListByTradeDate_EQTSBL.CPNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCPNameNull()
            Me(Me.tableLorvoVexPositionTrn_CPListByTradeDate_EQTSBL.CPNameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class sp_UpdateStockCodeRow
        Inherits Global.System.Data.DataRow
        
        Private tablesp_UpdateStockCode As sp_UpdateStockCodeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesp_UpdateStockCode = CType(Me.Table,sp_UpdateStockCodeDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class LorvoVexCashFXAvgCostHstRow
        Inherits Global.System.Data.DataRow
        
        Private tableLorvoVexCashFXAvgCostHst As LorvoVexCashFXAvgCostHstDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableLorvoVexCashFXAvgCostHst = CType(Me.Table,LorvoVexCashFXAvgCostHstDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValueDate() As Date
            Get
                Return CType(Me(Me.tableLorvoVexCashFXAvgCostHst.ValueDateColumn),Date)
            End Get
            Set
                Me(Me.tableLorvoVexCashFXAvgCostHst.ValueDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tableLorvoVexCashFXAvgCostHst.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexCashFXAvgCostHst.qFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnitCurrency() As String
            Get
                Return CType(Me(Me.tableLorvoVexCashFXAvgCostHst.UnitCurrencyColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexCashFXAvgCostHst.UnitCurrencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Units() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexCashFXAvgCostHst.UnitsColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexCashFXAvgCostHst.UnitsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AvgCostFC() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexCashFXAvgCostHst.AvgCostFCColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexCashFXAvgCostHst.AvgCostFCColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class spGenCashFXAvgCostRow
        Inherits Global.System.Data.DataRow
        
        Private tablespGenCashFXAvgCost As spGenCashFXAvgCostDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablespGenCashFXAvgCost = CType(Me.Table,spGenCashFXAvgCostDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class spGetPortHoldingMatchRow
        Inherits Global.System.Data.DataRow
        
        Private tablespGetPortHoldingMatch As spGetPortHoldingMatchDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablespGetPortHoldingMatch = CType(Me.Table,spGetPortHoldingMatchDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablespGetPortHoldingMatch.qFundCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qFundCode' in table 'spGetPortHoldingMatch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetPortHoldingMatch.qFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablespGetPortHoldingMatch.qStockCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qStockCode' in table 'spGetPortHoldingMatch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetPortHoldingMatch.qStockCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AdjUFV() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespGetPortHoldingMatch.AdjUFVColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AdjUFV' in table 'spGetPortHoldingMatch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetPortHoldingMatch.AdjUFVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CurUFV() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespGetPortHoldingMatch.CurUFVColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CurUFV' in table 'spGetPortHoldingMatch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetPortHoldingMatch.CurUFVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExtUFV() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespGetPortHoldingMatch.ExtUFVColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExtUFV' in table 'spGetPortHoldingMatch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetPortHoldingMatch.ExtUFVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DiffCheck() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespGetPortHoldingMatch.DiffCheckColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiffCheck' in table 'spGetPortHoldingMatch' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetPortHoldingMatch.DiffCheckColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
