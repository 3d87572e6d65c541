Namespace RS_Accounting
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SELDALIX_GenerateEODTransactionRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ParcelAveFlag() As String
            Get
                Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.ParcelAveFlagColumn),String)
            End Get
            Set
                Me(Me.tableSELDALIX_GenerateEODTransaction.ParcelAveFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ZeroRatePriceOK() As String
            Get
                Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.ZeroRatePriceOKColumn),String)
            End Get
            Set
                Me(Me.tableSELDALIX_GenerateEODTransaction.ZeroRatePriceOKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValMethod() As String
            Get
                Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.ValMethodColumn),String)
            End Get
            Set
                Me(Me.tableSELDALIX_GenerateEODTransaction.ValMethodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RecalcTran() As Short
            Get
                Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.RecalcTranColumn),Short)
            End Get
            Set
                Me(Me.tableSELDALIX_GenerateEODTransaction.RecalcTranColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UPFrCharRate() As Double
            Get
                Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.UPFrCharRateColumn),Double)
            End Get
            Set
                Me(Me.tableSELDALIX_GenerateEODTransaction.UPFrCharRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UPFrCharAmt() As Decimal
            Get
                Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.UPFrCharAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tableSELDALIX_GenerateEODTransaction.UPFrCharAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CpgUpFrAmt() As Decimal
            Get
                Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.CpgUpFrAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tableSELDALIX_GenerateEODTransaction.CpgUpFrAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BaseCommRate() As Double
            Get
                Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.BaseCommRateColumn),Double)
            End Get
            Set
                Me(Me.tableSELDALIX_GenerateEODTransaction.BaseCommRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BaseCommAmt() As Decimal
            Get
                Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.BaseCommAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tableSELDALIX_GenerateEODTransaction.BaseCommAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CpgCommAmt() As Decimal
            Get
                Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.CpgCommAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tableSELDALIX_GenerateEODTransaction.CpgCommAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ServiceFee() As Decimal
            Get
                Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.ServiceFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tableSELDALIX_GenerateEODTransaction.ServiceFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HWM() As Double
            Get
                Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.HWMColumn),Double)
            End Get
            Set
                Me(Me.tableSELDALIX_GenerateEODTransaction.HWMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qAgentCode() As String
            Get
                Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.qAgentCodeColumn),String)
            End Get
            Set
                Me(Me.tableSELDALIX_GenerateEODTransaction.qAgentCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotalComm() As Decimal
            Get
                Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.TotalCommColumn),Decimal)
            End Get
            Set
                Me(Me.tableSELDALIX_GenerateEODTransaction.TotalCommColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DealerKeyInDate() As Date
            Get
                Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.DealerKeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableSELDALIX_GenerateEODTransaction.DealerKeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DealerKeyInBy() As String
            Get
                Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.DealerKeyInByColumn),String)
            End Get
            Set
                Me(Me.tableSELDALIX_GenerateEODTransaction.DealerKeyInByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableSELDALIX_GenerateEODTransaction.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableSELDALIX_GenerateEODTransaction.KeyInByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property branch() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.branchColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'branch' in table 'SELDALIX_GenerateEODTransaction' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_GenerateEODTransaction.branchColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FundCurrency() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.FundCurrencyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FundCurrency' in table 'SELDALIX_GenerateEODTransaction' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_GenerateEODTransaction.FundCurrencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockCurrency() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.StockCurrencyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockCurrency' in table 'SELDALIX_GenerateEODTransaction'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_GenerateEODTransaction.StockCurrencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DenomPrice() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.DenomPriceColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DenomPrice' in table 'SELDALIX_GenerateEODTransaction' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_GenerateEODTransaction.DenomPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRemarksNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_GenerateEODTransaction.RemarksColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRemarksNull()
            Me(Me.tableSELDALIX_GenerateEODTransaction.RemarksColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStockNameNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_GenerateEODTransaction.StockNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStockNameNull()
            Me(Me.tableSELDALIX_GenerateEODTransaction.StockNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsbranchNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_GenerateEODTransaction.branchColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetbranchNull()
            Me(Me.tableSELDALIX_GenerateEODTransaction.branchColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFundCurrencyNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_GenerateEODTransaction.FundCurrencyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFundCurrencyNull()
            Me(Me.tableSELDALIX_GenerateEODTransaction.FundCurrencyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStockCurrencyNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_GenerateEODTransaction.StockCurrencyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStockCurrencyNull()
            Me(Me.tableSELDALIX_GenerateEODTransaction.StockCurrencyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDenomPriceNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_GenerateEODTransaction.DenomPriceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDenomPriceNull()
            Me(Me.tableSELDALIX_GenerateEODTransaction.DenomPriceColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class SELDALIX_GenerateEODHoldingPositionRow
        Inherits Global.System.Data.DataRow
        
        Private tableSELDALIX_GenerateEODHoldingPosition As SELDALIX_GenerateEODHoldingPositionDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSELDALIX_GenerateEODHoldingPosition = CType(Me.Table,SELDALIX_GenerateEODHoldingPositionDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HistoryDate() As Date
            Get
                Return CType(Me(Me.tableSELDALIX_GenerateEODHoldingPosition.HistoryDateColumn),Date)
            End Get
            Set
                Me(Me.tableSELDALIX_GenerateEODHoldingPosition.HistoryDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tableSELDALIX_GenerateEODHoldingPosition.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tableSELDALIX_GenerateEODHoldingPosition.qFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                Return CType(Me(Me.tableSELDALIX_GenerateEODHoldingPosition.qStockCodeColumn),String)
            End Get
            Set
                Me(Me.tableSELDALIX_GenerateEODHoldingPosition.qStockCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qProductType() As String
            Get
                Return CType(Me(Me.tableSELDALIX_GenerateEODHoldingPosition.qProductTypeColumn),String)
            End Get
            Set
                Me(Me.tableSELDALIX_GenerateEODHoldingPosition.qProductTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockName() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_GenerateEODHoldingPosition.StockNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockName' in table 'SELDALIX_GenerateEODHoldingPosition' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_GenerateEODHoldingPosition.StockNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PurchaseDate() As Date
            Get
                Return CType(Me(Me.tableSELDALIX_GenerateEODHoldingPosition.PurchaseDateColumn),Date)
            End Get
            Set
                Me(Me.tableSELDALIX_GenerateEODHoldingPosition.PurchaseDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnitFaceValue() As Decimal
            Get
                Return CType(Me(Me.tableSELDALIX_GenerateEODHoldingPosition.UnitFaceValueColumn),Decimal)
            End Get
            Set
                Me(Me.tableSELDALIX_GenerateEODHoldingPosition.UnitFaceValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PriceCurr() As Double
            Get
                Return CType(Me(Me.tableSELDALIX_GenerateEODHoldingPosition.PriceCurrColumn),Double)
            End Get
            Set
                Me(Me.tableSELDALIX_GenerateEODHoldingPosition.PriceCurrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockCurrency() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_GenerateEODHoldingPosition.StockCurrencyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockCurrency' in table 'SELDALIX_GenerateEODHoldingPosition"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_GenerateEODHoldingPosition.StockCurrencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FundCurrency() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_GenerateEODHoldingPosition.FundCurrencyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FundCurrency' in table 'SELDALIX_GenerateEODHoldingPosition'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_GenerateEODHoldingPosition.FundCurrencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MarketValueFC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_GenerateEODHoldingPosition.MarketValueFCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MarketValueFC' in table 'SELDALIX_GenerateEODHoldingPosition'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_GenerateEODHoldingPosition.MarketValueFCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CostFC() As Decimal
            Get
                Return CType(Me(Me.tableSELDALIX_GenerateEODHoldingPosition.CostFCColumn),Decimal)
            End Get
            Set
                Me(Me.tableSELDALIX_GenerateEODHoldingPosition.CostFCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnGnL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_GenerateEODHoldingPosition.UnGnLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UnGnL' in table 'SELDALIX_GenerateEODHoldingPosition' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_GenerateEODHoldingPosition.UnGnLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnGnLPerc() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_GenerateEODHoldingPosition.UnGnLPercColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UnGnLPerc' in table 'SELDALIX_GenerateEODHoldingPosition' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_GenerateEODHoldingPosition.UnGnLPercColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExchgRate() As Double
            Get
                Return CType(Me(Me.tableSELDALIX_GenerateEODHoldingPosition.ExchgRateColumn),Double)
            End Get
            Set
                Me(Me.tableSELDALIX_GenerateEODHoldingPosition.ExchgRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MarketValueSC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_GenerateEODHoldingPosition.MarketValueSCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MarketValueSC' in table 'SELDALIX_GenerateEODHoldingPosition'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_GenerateEODHoldingPosition.MarketValueSCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CostSC() As Decimal
            Get
                Return CType(Me(Me.tableSELDALIX_GenerateEODHoldingPosition.CostSCColumn),Decimal)
            End Get
            Set
                Me(Me.tableSELDALIX_GenerateEODHoldingPosition.CostSCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property WAV() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_GenerateEODHoldingPosition.WAVColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WAV' in table 'SELDALIX_GenerateEODHoldingPosition' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_GenerateEODHoldingPosition.WAVColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
