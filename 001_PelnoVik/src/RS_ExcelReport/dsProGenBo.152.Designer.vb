Option Strict Off
Option Explicit On

Namespace RS_ExcelReport
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet

    Partial Public Class v_LorvoVexPositionMstHstRow
        Inherits Global.System.Data.DataRow

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property BookValue1Int As Decimal
            Get
                Return CType(Me(Me.tablev_LorvoVexPositionMstHst.BookValue1IntColumn), Decimal)
            End Get
            Set(value As Decimal)
                Me(Me.tablev_LorvoVexPositionMstHst.BookValue1IntColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property MarketValueSC As Decimal
            Get
                Return CType(Me(Me.tablev_LorvoVexPositionMstHst.MarketValueSCColumn), Decimal)
            End Get
            Set(value As Decimal)
                Me(Me.tablev_LorvoVexPositionMstHst.MarketValueSCColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property MarketValueFC As Decimal
            Get
                Return CType(Me(Me.tablev_LorvoVexPositionMstHst.MarketValueFCColumn), Decimal)
            End Get
            Set(value As Decimal)
                Me(Me.tablev_LorvoVexPositionMstHst.MarketValueFCColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property LastMarketValue As Decimal
            Get
                Return CType(Me(Me.tablev_LorvoVexPositionMstHst.LastMarketValueColumn), Decimal)
            End Get
            Set(value As Decimal)
                Me(Me.tablev_LorvoVexPositionMstHst.LastMarketValueColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property ExchgRate As Double
            Get
                Return CType(Me(Me.tablev_LorvoVexPositionMstHst.ExchgRateColumn), Double)
            End Get
            Set(value As Double)
                Me(Me.tablev_LorvoVexPositionMstHst.ExchgRateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property UnrealisedGainsStock As Decimal
            Get
                Return CType(Me(Me.tablev_LorvoVexPositionMstHst.UnrealisedGainsStockColumn), Decimal)
            End Get
            Set(value As Decimal)
                Me(Me.tablev_LorvoVexPositionMstHst.UnrealisedGainsStockColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property DRGainsStock As String
            Get
                Return CType(Me(Me.tablev_LorvoVexPositionMstHst.DRGainsStockColumn), String)
            End Get
            Set(value As String)
                Me(Me.tablev_LorvoVexPositionMstHst.DRGainsStockColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property CRGainsStock As String
            Get
                Return CType(Me(Me.tablev_LorvoVexPositionMstHst.CRGainsStockColumn), String)
            End Get
            Set(value As String)
                Me(Me.tablev_LorvoVexPositionMstHst.CRGainsStockColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property UnrealisedGainsExchg As Decimal
            Get
                Return CType(Me(Me.tablev_LorvoVexPositionMstHst.UnrealisedGainsExchgColumn), Decimal)
            End Get
            Set(value As Decimal)
                Me(Me.tablev_LorvoVexPositionMstHst.UnrealisedGainsExchgColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property DRGainsExchg As String
            Get
                Return CType(Me(Me.tablev_LorvoVexPositionMstHst.DRGainsExchgColumn), String)
            End Get
            Set(value As String)
                Me(Me.tablev_LorvoVexPositionMstHst.DRGainsExchgColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property CRGainsExchg As String
            Get
                Return CType(Me(Me.tablev_LorvoVexPositionMstHst.CRGainsExchgColumn), String)
            End Get
            Set(value As String)
                Me(Me.tablev_LorvoVexPositionMstHst.CRGainsExchgColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property ValGains As Decimal
            Get
                Return CType(Me(Me.tablev_LorvoVexPositionMstHst.ValGainsColumn), Decimal)
            End Get
            Set(value As Decimal)
                Me(Me.tablev_LorvoVexPositionMstHst.ValGainsColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property CheckValReturn As Double
            Get
                Return CType(Me(Me.tablev_LorvoVexPositionMstHst.CheckValReturnColumn), Double)
            End Get
            Set(value As Double)
                Me(Me.tablev_LorvoVexPositionMstHst.CheckValReturnColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property Ratio As Double
            Get
                Return CType(Me(Me.tablev_LorvoVexPositionMstHst.RatioColumn), Double)
            End Get
            Set(value As Double)
                Me(Me.tablev_LorvoVexPositionMstHst.RatioColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property PriceCurr As Double
            Get
                Return CType(Me(Me.tablev_LorvoVexPositionMstHst.PriceCurrColumn), Double)
            End Get
            Set(value As Double)
                Me(Me.tablev_LorvoVexPositionMstHst.PriceCurrColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property PurchaseYTM As Double
            Get
                Return CType(Me(Me.tablev_LorvoVexPositionMstHst.PurchaseYTMColumn), Double)
            End Get
            Set(value As Double)
                Me(Me.tablev_LorvoVexPositionMstHst.PurchaseYTMColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property ValueYTM As Double
            Get
                Return CType(Me(Me.tablev_LorvoVexPositionMstHst.ValueYTMColumn), Double)
            End Get
            Set(value As Double)
                Me(Me.tablev_LorvoVexPositionMstHst.ValueYTMColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property AccruedInterest As Decimal
            Get
                Return CType(Me(Me.tablev_LorvoVexPositionMstHst.AccruedInterestColumn), Decimal)
            End Get
            Set(value As Decimal)
                Me(Me.tablev_LorvoVexPositionMstHst.AccruedInterestColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property DRAccruedInt As String
            Get
                Return CType(Me(Me.tablev_LorvoVexPositionMstHst.DRAccruedIntColumn), String)
            End Get
            Set(value As String)
                Me(Me.tablev_LorvoVexPositionMstHst.DRAccruedIntColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property CRAccruedInt As String
            Get
                Return CType(Me(Me.tablev_LorvoVexPositionMstHst.CRAccruedIntColumn), String)
            End Get
            Set(value As String)
                Me(Me.tablev_LorvoVexPositionMstHst.CRAccruedIntColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property AmortAccreation As Decimal
            Get
                Return CType(Me(Me.tablev_LorvoVexPositionMstHst.AmortAccreationColumn), Decimal)
            End Get
            Set(value As Decimal)
                Me(Me.tablev_LorvoVexPositionMstHst.AmortAccreationColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property DRAmortAccre As String
            Get
                Return CType(Me(Me.tablev_LorvoVexPositionMstHst.DRAmortAccreColumn), String)
            End Get
            Set(value As String)
                Me(Me.tablev_LorvoVexPositionMstHst.DRAmortAccreColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property CRAmortAccre As String
            Get
                Return CType(Me(Me.tablev_LorvoVexPositionMstHst.CRAmortAccreColumn), String)
            End Get
            Set(value As String)
                Me(Me.tablev_LorvoVexPositionMstHst.CRAmortAccreColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property Diminution As Decimal
            Get
                Return CType(Me(Me.tablev_LorvoVexPositionMstHst.DiminutionColumn), Decimal)
            End Get
            Set(value As Decimal)
                Me(Me.tablev_LorvoVexPositionMstHst.DiminutionColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property DRDiminution As String
            Get
                Return CType(Me(Me.tablev_LorvoVexPositionMstHst.DRDiminutionColumn), String)
            End Get
            Set(value As String)
                Me(Me.tablev_LorvoVexPositionMstHst.DRDiminutionColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property CRDiminution As String
            Get
                Return CType(Me(Me.tablev_LorvoVexPositionMstHst.CRDiminutionColumn), String)
            End Get
            Set(value As String)
                Me(Me.tablev_LorvoVexPositionMstHst.CRDiminutionColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property qIntSector As Short
            Get
                Return CType(Me(Me.tablev_LorvoVexPositionMstHst.qIntSectorColumn), Short)
            End Get
            Set(value As Short)
                Me(Me.tablev_LorvoVexPositionMstHst.qIntSectorColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property qRank As Double
            Get
                Return CType(Me(Me.tablev_LorvoVexPositionMstHst.qRankColumn), Double)
            End Get
            Set(value As Double)
                Me(Me.tablev_LorvoVexPositionMstHst.qRankColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property Board As String
            Get
                Return CType(Me(Me.tablev_LorvoVexPositionMstHst.BoardColumn), String)
            End Get
            Set(value As String)
                Me(Me.tablev_LorvoVexPositionMstHst.BoardColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property KeyInDate As Date
            Get
                Return CType(Me(Me.tablev_LorvoVexPositionMstHst.KeyInDateColumn), Date)
            End Get
            Set(value As Date)
                Me(Me.tablev_LorvoVexPositionMstHst.KeyInDateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property KeyInBy As String
            Get
                Return CType(Me(Me.tablev_LorvoVexPositionMstHst.KeyInByColumn), String)
            End Get
            Set(value As String)
                Me(Me.tablev_LorvoVexPositionMstHst.KeyInByColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property FundName As String
            Get
                Try
                    Return CType(Me(Me.tablev_LorvoVexPositionMstHst.FundNameColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FundName' in table 'v_LorvoVexPositionMstHst' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tablev_LorvoVexPositionMstHst.FundNameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property KLSESectorName As String
            Get
                Try
                    Return CType(Me(Me.tablev_LorvoVexPositionMstHst.KLSESectorNameColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KLSESectorName' in table 'v_LorvoVexPositionMstHst' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tablev_LorvoVexPositionMstHst.KLSESectorNameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property PlaceFlag As Short
            Get
                Try
                    Return CType(Me(Me.tablev_LorvoVexPositionMstHst.PlaceFlagColumn), Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PlaceFlag' in table 'v_LorvoVexPositionMstHst' is DBNull.", e)
                End Try
            End Get
            Set(value As Short)
                Me(Me.tablev_LorvoVexPositionMstHst.PlaceFlagColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property StockCurrency As String
            Get
                Try
                    Return CType(Me(Me.tablev_LorvoVexPositionMstHst.StockCurrencyColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockCurrency' in table 'v_LorvoVexPositionMstHst' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tablev_LorvoVexPositionMstHst.StockCurrencyColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property qAssetClass As String
            Get
                Try
                    Return CType(Me(Me.tablev_LorvoVexPositionMstHst.qAssetClassColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qAssetClass' in table 'v_LorvoVexPositionMstHst' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tablev_LorvoVexPositionMstHst.qAssetClassColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property SpecialValuation As Short
            Get
                Try
                    Return CType(Me(Me.tablev_LorvoVexPositionMstHst.SpecialValuationColumn), Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SpecialValuation' in table 'v_LorvoVexPositionMstHst' is DBNull.", e)
                End Try
            End Get
            Set(value As Short)
                Me(Me.tablev_LorvoVexPositionMstHst.SpecialValuationColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property UTFlag As Short
            Get
                Try
                    Return CType(Me(Me.tablev_LorvoVexPositionMstHst.UTFlagColumn), Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UTFlag' in table 'v_LorvoVexPositionMstHst' is DBNull.", e)
                End Try
            End Get
            Set(value As Short)
                Me(Me.tablev_LorvoVexPositionMstHst.UTFlagColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property Description As String
            Get
                Try
                    Return CType(Me(Me.tablev_LorvoVexPositionMstHst.DescriptionColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'v_LorvoVexPositionMstHst' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tablev_LorvoVexPositionMstHst.DescriptionColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property qManagerCode As String
            Get
                Try
                    Return CType(Me(Me.tablev_LorvoVexPositionMstHst.qManagerCodeColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qManagerCode' in table 'v_LorvoVexPositionMstHst' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tablev_LorvoVexPositionMstHst.qManagerCodeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property IssuedSize As Double
            Get
                Try
                    Return CType(Me(Me.tablev_LorvoVexPositionMstHst.IssuedSizeColumn), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IssuedSize' in table 'v_LorvoVexPositionMstHst' is DBNull.", e)
                End Try
            End Get
            Set(value As Double)
                Me(Me.tablev_LorvoVexPositionMstHst.IssuedSizeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property CshTypeDesc As String
            Get
                Try
                    Return CType(Me(Me.tablev_LorvoVexPositionMstHst.CshTypeDescColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CshTypeDesc' in table 'v_LorvoVexPositionMstHst' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tablev_LorvoVexPositionMstHst.CshTypeDescColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property Inactive As Short
            Get
                Try
                    Return CType(Me(Me.tablev_LorvoVexPositionMstHst.InactiveColumn), Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Inactive' in table 'v_LorvoVexPositionMstHst' is DBNull.", e)
                End Try
            End Get
            Set(value As Short)
                Me(Me.tablev_LorvoVexPositionMstHst.InactiveColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property qCountryID As String
            Get
                Try
                    Return CType(Me(Me.tablev_LorvoVexPositionMstHst.qCountryIDColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qCountryID' in table 'v_LorvoVexPositionMstHst' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tablev_LorvoVexPositionMstHst.qCountryIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property CloseCycle As Integer
            Get
                Return CType(Me(Me.tablev_LorvoVexPositionMstHst.CloseCycleColumn), Integer)
            End Get
            Set(value As Integer)
                Me(Me.tablev_LorvoVexPositionMstHst.CloseCycleColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property RefMarketValueFC As Decimal
            Get
                Return CType(Me(Me.tablev_LorvoVexPositionMstHst.RefMarketValueFCColumn), Decimal)
            End Get
            Set(value As Decimal)
                Me(Me.tablev_LorvoVexPositionMstHst.RefMarketValueFCColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property FG1 As String
            Get
                Try
                    Return CType(Me(Me.tablev_LorvoVexPositionMstHst.FG1Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FG1' in table 'v_LorvoVexPositionMstHst' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tablev_LorvoVexPositionMstHst.FG1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property qCPCode As String
            Get
                Try
                    Return CType(Me(Me.tablev_LorvoVexPositionMstHst.qCPCodeColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qCPCode' in table 'v_LorvoVexPositionMstHst' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tablev_LorvoVexPositionMstHst.qCPCodeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property CPName As String
            Get
                Try
                    Return CType(Me(Me.tablev_LorvoVexPositionMstHst.CPNameColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CPName' in table 'v_LorvoVexPositionMstHst' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tablev_LorvoVexPositionMstHst.CPNameColumn) = value
            End Set
        End Property
    End Class

End Class
End Namespace
