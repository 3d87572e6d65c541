Option Strict Off
Option Explicit On

Namespace RS_Accounting
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class v_LorvoVexPositionMstHstRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PurchaseDate() As Date
            Get
                Return CType(Me(Me.tablev_LorvoVexPositionMstHst.PurchaseDateColumn),Date)
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionMstHst.PurchaseDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MarketValueDate() As Date
            Get
                Return CType(Me(Me.tablev_LorvoVexPositionMstHst.MarketValueDateColumn),Date)
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionMstHst.MarketValueDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MaturityDate() As Date
            Get
                Return CType(Me(Me.tablev_LorvoVexPositionMstHst.MaturityDateColumn),Date)
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionMstHst.MaturityDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tablev_LorvoVexPositionMstHst.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionMstHst.qFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                Return CType(Me(Me.tablev_LorvoVexPositionMstHst.qStockCodeColumn),String)
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionMstHst.qStockCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockName() As String
            Get
                Try 
                    Return CType(Me(Me.tablev_LorvoVexPositionMstHst.StockNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockName' in table 'v_LorvoVexPositionMstHst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionMstHst.StockNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ParcelID() As String
            Get
                Return CType(Me(Me.tablev_LorvoVexPositionMstHst.ParcelIDColumn),String)
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionMstHst.ParcelIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnitFaceValue() As Decimal
            Get
                Return CType(Me(Me.tablev_LorvoVexPositionMstHst.UnitFaceValueColumn),Decimal)
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionMstHst.UnitFaceValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CostSC() As Decimal
            Get
                Return CType(Me(Me.tablev_LorvoVexPositionMstHst.CostSCColumn),Decimal)
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionMstHst.CostSCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CostFC() As Decimal
            Get
                Return CType(Me(Me.tablev_LorvoVexPositionMstHst.CostFCColumn),Decimal)
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionMstHst.CostFCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Status() As String
            Get
                Return CType(Me(Me.tablev_LorvoVexPositionMstHst.StatusColumn),String)
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionMstHst.StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BookValue() As Decimal
            Get
                Return CType(Me(Me.tablev_LorvoVexPositionMstHst.BookValueColumn),Decimal)
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionMstHst.BookValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BookValue1Int() As Decimal
            Get
                Return CType(Me(Me.tablev_LorvoVexPositionMstHst.BookValue1IntColumn),Decimal)
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionMstHst.BookValue1IntColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MarketValueSC() As Decimal
            Get
                Return CType(Me(Me.tablev_LorvoVexPositionMstHst.MarketValueSCColumn),Decimal)
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionMstHst.MarketValueSCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MarketValueFC() As Decimal
            Get
                Return CType(Me(Me.tablev_LorvoVexPositionMstHst.MarketValueFCColumn),Decimal)
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionMstHst.MarketValueFCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LastMarketValue() As Decimal
            Get
                Return CType(Me(Me.tablev_LorvoVexPositionMstHst.LastMarketValueColumn),Decimal)
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionMstHst.LastMarketValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExchgRate() As Double
            Get
                Return CType(Me(Me.tablev_LorvoVexPositionMstHst.ExchgRateColumn),Double)
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionMstHst.ExchgRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnrealisedGainsStock() As Decimal
            Get
                Return CType(Me(Me.tablev_LorvoVexPositionMstHst.UnrealisedGainsStockColumn),Decimal)
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionMstHst.UnrealisedGainsStockColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DRGainsStock() As String
            Get
                Return CType(Me(Me.tablev_LorvoVexPositionMstHst.DRGainsStockColumn),String)
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionMstHst.DRGainsStockColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRGainsStock() As String
            Get
                Return CType(Me(Me.tablev_LorvoVexPositionMstHst.CRGainsStockColumn),String)
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionMstHst.CRGainsStockColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnrealisedGainsExchg() As Decimal
            Get
                Return CType(Me(Me.tablev_LorvoVexPositionMstHst.UnrealisedGainsExchgColumn),Decimal)
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionMstHst.UnrealisedGainsExchgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DRGainsExchg() As String
            Get
                Return CType(Me(Me.tablev_LorvoVexPositionMstHst.DRGainsExchgColumn),String)
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionMstHst.DRGainsExchgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRGainsExchg() As String
            Get
                Return CType(Me(Me.tablev_LorvoVexPositionMstHst.CRGainsExchgColumn),String)
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionMstHst.CRGainsExchgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValGains() As Decimal
            Get
                Return CType(Me(Me.tablev_LorvoVexPositionMstHst.ValGainsColumn),Decimal)
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionMstHst.ValGainsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CheckValReturn() As Double
            Get
                Return CType(Me(Me.tablev_LorvoVexPositionMstHst.CheckValReturnColumn),Double)
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionMstHst.CheckValReturnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Ratio() As Double
            Get
                Return CType(Me(Me.tablev_LorvoVexPositionMstHst.RatioColumn),Double)
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionMstHst.RatioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PriceCurr() As Double
            Get
                Return CType(Me(Me.tablev_LorvoVexPositionMstHst.PriceCurrColumn),Double)
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionMstHst.PriceCurrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PurchaseYTM() As Double
            Get
                Return CType(Me(Me.tablev_LorvoVexPositionMstHst.PurchaseYTMColumn),Double)
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionMstHst.PurchaseYTMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValueYTM() As Double
            Get
                Return CType(Me(Me.tablev_LorvoVexPositionMstHst.ValueYTMColumn),Double)
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionMstHst.ValueYTMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccruedInterest() As Decimal
            Get
                Return CType(Me(Me.tablev_LorvoVexPositionMstHst.AccruedInterestColumn),Decimal)
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionMstHst.AccruedInterestColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DRAccruedInt() As String
            Get
                Return CType(Me(Me.tablev_LorvoVexPositionMstHst.DRAccruedIntColumn),String)
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionMstHst.DRAccruedIntColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRAccruedInt() As String
            Get
                Return CType(Me(Me.tablev_LorvoVexPositionMstHst.CRAccruedIntColumn),String)
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionMstHst.CRAccruedIntColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AmortAccreation() As Decimal
            Get
                Return CType(Me(Me.tablev_LorvoVexPositionMstHst.AmortAccreationColumn),Decimal)
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionMstHst.AmortAccreationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DRAmortAccre() As String
            Get
                Return CType(Me(Me.tablev_LorvoVexPositionMstHst.DRAmortAccreColumn),String)
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionMstHst.DRAmortAccreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRAmortAccre() As String
            Get
                Return CType(Me(Me.tablev_LorvoVexPositionMstHst.CRAmortAccreColumn),String)
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionMstHst.CRAmortAccreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Diminution() As Decimal
            Get
                Return CType(Me(Me.tablev_LorvoVexPositionMstHst.DiminutionColumn),Decimal)
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionMstHst.DiminutionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DRDiminution() As String
            Get
                Return CType(Me(Me.tablev_LorvoVexPositionMstHst.DRDiminutionColumn),String)
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionMstHst.DRDiminutionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRDiminution() As String
            Get
                Return CType(Me(Me.tablev_LorvoVexPositionMstHst.CRDiminutionColumn),String)
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionMstHst.CRDiminutionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qIntSector() As Short
            Get
                Return CType(Me(Me.tablev_LorvoVexPositionMstHst.qIntSectorColumn),Short)
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionMstHst.qIntSectorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qRank() As Double
            Get
                Return CType(Me(Me.tablev_LorvoVexPositionMstHst.qRankColumn),Double)
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionMstHst.qRankColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Board() As String
            Get
                Return CType(Me(Me.tablev_LorvoVexPositionMstHst.BoardColumn),String)
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionMstHst.BoardColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tablev_LorvoVexPositionMstHst.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionMstHst.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tablev_LorvoVexPositionMstHst.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionMstHst.KeyInByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FundName() As String
            Get
                Try 
                    Return CType(Me(Me.tablev_LorvoVexPositionMstHst.FundNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FundName' in table 'v_LorvoVexPositionMstHst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionMstHst.FundNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KLSESectorName() As String
            Get
                Try 
                    Return CType(Me(Me.tablev_LorvoVexPositionMstHst.KLSESectorNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KLSESectorName' in table 'v_LorvoVexPositionMstHst' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionMstHst.KLSESectorNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PlaceFlag() As Short
            Get
                Try 
                    Return CType(Me(Me.tablev_LorvoVexPositionMstHst.PlaceFlagColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PlaceFlag' in table 'v_LorvoVexPositionMstHst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionMstHst.PlaceFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockCurrency() As String
            Get
                Try 
                    Return CType(Me(Me.tablev_LorvoVexPositionMstHst.StockCurrencyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockCurrency' in table 'v_LorvoVexPositionMstHst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionMstHst.StockCurrencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qAssetClass() As String
            Get
                Try 
                    Return CType(Me(Me.tablev_LorvoVexPositionMstHst.qAssetClassColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qAssetClass' in table 'v_LorvoVexPositionMstHst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionMstHst.qAssetClassColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SpecialValuation() As Short
            Get
                Try 
                    Return CType(Me(Me.tablev_LorvoVexPositionMstHst.SpecialValuationColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SpecialValuation' in table 'v_LorvoVexPositionMstHst' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionMstHst.SpecialValuationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UTFlag() As Short
            Get
                Try 
                    Return CType(Me(Me.tablev_LorvoVexPositionMstHst.UTFlagColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UTFlag' in table 'v_LorvoVexPositionMstHst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionMstHst.UTFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Description() As String
            Get
                Try 
                    Return CType(Me(Me.tablev_LorvoVexPositionMstHst.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'v_LorvoVexPositionMstHst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionMstHst.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qManagerCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablev_LorvoVexPositionMstHst.qManagerCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qManagerCode' in table 'v_LorvoVexPositionMstHst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionMstHst.qManagerCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IssuedSize() As Double
            Get
                Try 
                    Return CType(Me(Me.tablev_LorvoVexPositionMstHst.IssuedSizeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IssuedSize' in table 'v_LorvoVexPositionMstHst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionMstHst.IssuedSizeColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
