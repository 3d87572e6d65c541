Option Strict Off
Option Explicit On

Namespace RS_JALVIVIK
Partial Public Class DsProGenUp
    Inherits Global.System.Data.DataSet
    
    Partial Public Class pBoAAAUPricingTrnSelectOpenStateCountRow
        Inherits Global.System.Data.DataRow
        
        Private tablepBoAAAUPricingTrnSelectOpenStateCount As pBoAAAUPricingTrnSelectOpenStateCountDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qValDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnSelectOpenStateCount.qValDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qValDate' in table 'pBoAAAUPricingTrnSelectOpenStateCount' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnSelectOpenStateCount.qValDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqFundCodeNull() As Boolean
            Return Me.IsNull(Me.tablepBoAAAUPricingTrnSelectOpenStateCount.qFundCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqFundCodeNull()
            Me(Me.tablepBoAAAUPricingTrnSelectOpenStateCount.qFundCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqValDateNull() As Boolean
            Return Me.IsNull(Me.tablepBoAAAUPricingTrnSelectOpenStateCount.qValDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqValDateNull()
            Me(Me.tablepBoAAAUPricingTrnSelectOpenStateCount.qValDateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class sp_GenerateCshFXGainsRow
        Inherits Global.System.Data.DataRow
        
        Private tablesp_GenerateCshFXGains As sp_GenerateCshFXGainsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesp_GenerateCshFXGains = CType(Me.Table,sp_GenerateCshFXGainsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TodayCF() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateCshFXGains.TodayCFColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TodayCF' in table 'sp_GenerateCshFXGains' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateCshFXGains.TodayCFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property YesterdayCF() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateCshFXGains.YesterdayCFColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'YesterdayCF' in table 'sp_GenerateCshFXGains' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateCshFXGains.YesterdayCFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property T90() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateCshFXGains.T90Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'T90' in table 'sp_GenerateCshFXGains' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateCshFXGains.T90Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property T95() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateCshFXGains.T95Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'T95' in table 'sp_GenerateCshFXGains' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateCshFXGains.T95Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property YT90() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateCshFXGains.YT90Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'YT90' in table 'sp_GenerateCshFXGains' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateCshFXGains.YT90Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property YT95() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateCshFXGains.YT95Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'YT95' in table 'sp_GenerateCshFXGains' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateCshFXGains.YT95Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CshFXNGain() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateCshFXGains.CshFXNGainColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CshFXNGain' in table 'sp_GenerateCshFXGains' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateCshFXGains.CshFXNGainColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTodayCFNull() As Boolean
            Return Me.IsNull(Me.tablesp_GenerateCshFXGains.TodayCFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTodayCFNull()
            Me(Me.tablesp_GenerateCshFXGains.TodayCFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsYesterdayCFNull() As Boolean
            Return Me.IsNull(Me.tablesp_GenerateCshFXGains.YesterdayCFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetYesterdayCFNull()
            Me(Me.tablesp_GenerateCshFXGains.YesterdayCFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsT90Null() As Boolean
            Return Me.IsNull(Me.tablesp_GenerateCshFXGains.T90Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetT90Null()
            Me(Me.tablesp_GenerateCshFXGains.T90Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsT95Null() As Boolean
            Return Me.IsNull(Me.tablesp_GenerateCshFXGains.T95Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetT95Null()
            Me(Me.tablesp_GenerateCshFXGains.T95Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsYT90Null() As Boolean
            Return Me.IsNull(Me.tablesp_GenerateCshFXGains.YT90Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetYT90Null()
            Me(Me.tablesp_GenerateCshFXGains.YT90Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsYT95Null() As Boolean
            Return Me.IsNull(Me.tablesp_GenerateCshFXGains.YT95Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetYT95Null()
            Me(Me.tablesp_GenerateCshFXGains.YT95Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCshFXNGainNull() As Boolean
            Return Me.IsNull(Me.tablesp_GenerateCshFXGains.CshFXNGainColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCshFXNGainNull()
            Me(Me.tablesp_GenerateCshFXGains.CshFXNGainColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class spSpecialRebateFeeCalculatorRow
        Inherits Global.System.Data.DataRow
        
        Private tablespSpecialRebateFeeCalculator As spSpecialRebateFeeCalculatorDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablespSpecialRebateFeeCalculator = CType(Me.Table,spSpecialRebateFeeCalculatorDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RebateFeeRate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespSpecialRebateFeeCalculator.RebateFeeRateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RebateFeeRate' in table 'spSpecialRebateFeeCalculator' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespSpecialRebateFeeCalculator.RebateFeeRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MarketValueFC() As Decimal
            Get
                Return CType(Me(Me.tablespSpecialRebateFeeCalculator.MarketValueFCColumn),Decimal)
            End Get
            Set
                Me(Me.tablespSpecialRebateFeeCalculator.MarketValueFCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExRate() As Double
            Get
                Try 
                    Return CType(Me(Me.tablespSpecialRebateFeeCalculator.ExRateColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExRate' in table 'spSpecialRebateFeeCalculator' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespSpecialRebateFeeCalculator.ExRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LstExRate() As Double
            Get
                Try 
                    Return CType(Me(Me.tablespSpecialRebateFeeCalculator.LstExRateColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LstExRate' in table 'spSpecialRebateFeeCalculator' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablespSpecialRebateFeeCalculator.LstExRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SCMV() As Double
            Get
                Try 
                    Return CType(Me(Me.tablespSpecialRebateFeeCalculator.SCMVColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SCMV' in table 'spSpecialRebateFeeCalculator' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespSpecialRebateFeeCalculator.SCMVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRebateFeeRateNull() As Boolean
            Return Me.IsNull(Me.tablespSpecialRebateFeeCalculator.RebateFeeRateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRebateFeeRateNull()
            Me(Me.tablespSpecialRebateFeeCalculator.RebateFeeRateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsExRateNull() As Boolean
            Return Me.IsNull(Me.tablespSpecialRebateFeeCalculator.ExRateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetExRateNull()
            Me(Me.tablespSpecialRebateFeeCalculator.ExRateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsLstExRateNull() As Boolean
            Return Me.IsNull(Me.tablespSpecialRebateFeeCalculator.LstExRateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetLstExRateNull()
            Me(Me.tablespSpecialRebateFeeCalculator.LstExRateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSCMVNull() As Boolean
            Return Me.IsNull(Me.tablespSpecialRebateFeeCalculator.SCMVColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSCMVNull()
            Me(Me.tablespSpecialRebateFeeCalculator.SCMVColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class sp_RptUPricingTrnSelectByDateRow
        Inherits Global.System.Data.DataRow
        
        Private tablesp_RptUPricingTrnSelectByDate As sp_RptUPricingTrnSelectByDateDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesp_RptUPricingTrnSelectByDate = CType(Me.Table,sp_RptUPricingTrnSelectByDateDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qValDate() As Date
            Get
                Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.qValDateColumn),Date)
            End Get
            Set
                Me(Me.tablesp_RptUPricingTrnSelectByDate.qValDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tablesp_RptUPricingTrnSelectByDate.qFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LastValDate() As Date
            Get
                Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.LastValDateColumn),Date)
            End Get
            Set
                Me(Me.tablesp_RptUPricingTrnSelectByDate.LastValDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Frequency() As Integer
            Get
                Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.FrequencyColumn),Integer)
            End Get
            Set
                Me(Me.tablesp_RptUPricingTrnSelectByDate.FrequencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BuyPrice() As Decimal
            Get
                Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.BuyPriceColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_RptUPricingTrnSelectByDate.BuyPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SellPrice() As Decimal
            Get
                Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.SellPriceColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_RptUPricingTrnSelectByDate.SellPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValPrice() As Decimal
            Get
                Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.ValPriceColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_RptUPricingTrnSelectByDate.ValPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValPriceBF() As Decimal
            Get
                Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.ValPriceBFColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_RptUPricingTrnSelectByDate.ValPriceBFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValPriceB4Dist() As Decimal
            Get
                Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.ValPriceB4DistColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_RptUPricingTrnSelectByDate.ValPriceB4DistColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SecReturn() As Decimal
            Get
                Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.SecReturnColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_RptUPricingTrnSelectByDate.SecReturnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BenchReturn() As Decimal
            Get
                Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.BenchReturnColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_RptUPricingTrnSelectByDate.BenchReturnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PriceChange() As Decimal
            Get
                Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.PriceChangeColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_RptUPricingTrnSelectByDate.PriceChangeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PriceChangeChk() As Decimal
            Get
                Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.PriceChangeChkColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_RptUPricingTrnSelectByDate.PriceChangeChkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CshFXNGainBF() As Decimal
            Get
                Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.CshFXNGainBFColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_RptUPricingTrnSelectByDate.CshFXNGainBFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CshFXNGain() As Decimal
            Get
                Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.CshFXNGainColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_RptUPricingTrnSelectByDate.CshFXNGainColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TranPnL() As Decimal
            Get
                Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.TranPnLColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_RptUPricingTrnSelectByDate.TranPnLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnrealisedGains() As Decimal
            Get
                Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.UnrealisedGainsColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_RptUPricingTrnSelectByDate.UnrealisedGainsColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
