Namespace RS_MatchingEngine
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class spGetMissOutMaturedCshHoldingToGenerateMaturityRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qProductType() As String
            Get
                Try 
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qProductTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qProductType' in table 'spGetMissOutMaturedCshHoldingToGener"& _ 
                            "ateMaturity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qProductTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PurchaseDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.PurchaseDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PurchaseDate' in table 'spGetMissOutMaturedCshHoldingToGenera"& _ 
                            "teMaturity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.PurchaseDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MarketValueDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.MarketValueDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MarketValueDate' in table 'spGetMissOutMaturedCshHoldingToGen"& _ 
                            "erateMaturity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.MarketValueDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MaturityDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.MaturityDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MaturityDate' in table 'spGetMissOutMaturedCshHoldingToGener"& _ 
                            "ateMaturity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.MaturityDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qFundCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qFundCode' in table 'spGetMissOutMaturedCshHoldingToGenerateM"& _ 
                            "aturity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qStockCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qStockCode' in table 'spGetMissOutMaturedCshHoldingToGenerate"& _ 
                            "Maturity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qStockCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ParcelID() As String
            Get
                Try 
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.ParcelIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ParcelID' in table 'spGetMissOutMaturedCshHoldingToGenerateMa"& _ 
                            "turity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.ParcelIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnitFaceValue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.UnitFaceValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UnitFaceValue' in table 'spGetMissOutMaturedCshHoldingToGene"& _ 
                            "rateMaturity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.UnitFaceValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CostSC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.CostSCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CostSC' in table 'spGetMissOutMaturedCshHoldingToGenerateMaturi"& _ 
                            "ty' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.CostSCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CostFC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.CostFCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CostFC' in table 'spGetMissOutMaturedCshHoldingToGenerateMatu"& _ 
                            "rity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.CostFCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DevCostFC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.DevCostFCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DevCostFC' in table 'spGetMissOutMaturedCshHoldingToGenerateM"& _ 
                            "aturity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.DevCostFCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Status() As String
            Get
                Try 
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.StatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Status' in table 'spGetMissOutMaturedCshHoldingToGenerateMatu"& _ 
                            "rity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BookValue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.BookValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BookValue' in table 'spGetMissOutMaturedCshHoldingToGenerateMa"& _ 
                            "turity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.BookValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BookValue1Int() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.BookValue1IntColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BookValue1Int' in table 'spGetMissOutMaturedCshHoldingToGener"& _ 
                            "ateMaturity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.BookValue1IntColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MarketValueSC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.MarketValueSCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MarketValueSC' in table 'spGetMissOutMaturedCshHoldingToGene"& _ 
                            "rateMaturity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.MarketValueSCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MarketValueFC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.MarketValueFCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MarketValueFC' in table 'spGetMissOutMaturedCshHoldingToGene"& _ 
                            "rateMaturity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.MarketValueFCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RefMarketValueFC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.RefMarketValueFCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RefMarketValueFC' in table 'spGetMissOutMaturedCshHoldingToG"& _ 
                            "enerateMaturity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.RefMarketValueFCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LastMarketValue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.LastMarketValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LastMarketValue' in table 'spGetMissOutMaturedCshHoldingToGen"& _ 
                            "erateMaturity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.LastMarketValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExchgRate() As Double
            Get
                Try 
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.ExchgRateColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExchgRate' in table 'spGetMissOutMaturedCshHoldingToGenerateM"& _ 
                            "aturity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.ExchgRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnrealisedGainsStock() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.UnrealisedGainsStockColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UnrealisedGainsStock' in table 'spGetMissOutMaturedCshHoldingT"& _ 
                            "oGenerateMaturity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.UnrealisedGainsStockColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DRGainsStock() As String
            Get
                Try 
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.DRGainsStockColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DRGainsStock' in table 'spGetMissOutMaturedCshHoldingToGenerat"& _ 
                            "eMaturity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.DRGainsStockColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRGainsStock() As String
            Get
                Try 
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.CRGainsStockColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CRGainsStock' in table 'spGetMissOutMaturedCshHoldingToGenerat"& _ 
                            "eMaturity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.CRGainsStockColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnrealisedGainsExchg() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.UnrealisedGainsExchgColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UnrealisedGainsExchg' in table 'spGetMissOutMaturedCshHolding"& _ 
                            "ToGenerateMaturity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.UnrealisedGainsExchgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DRGainsExchg() As String
            Get
                Try 
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.DRGainsExchgColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DRGainsExchg' in table 'spGetMissOutMaturedCshHoldingToGenerat"& _ 
                            "eMaturity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.DRGainsExchgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRGainsExchg() As String
            Get
                Try 
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.CRGainsExchgColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CRGainsExchg' in table 'spGetMissOutMaturedCshHoldingToGenerat"& _ 
                            "eMaturity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.CRGainsExchgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValGains() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.ValGainsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ValGains' in table 'spGetMissOutMaturedCshHoldingToGenerateMat"& _ 
                            "urity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.ValGainsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CheckValReturn() As Double
            Get
                Try 
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.CheckValReturnColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CheckValReturn' in table 'spGetMissOutMaturedCshHoldingToGener"& _ 
                            "ateMaturity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.CheckValReturnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Ratio() As Double
            Get
                Try 
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.RatioColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ratio' in table 'spGetMissOutMaturedCshHoldingToGenerateMatur"& _ 
                            "ity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.RatioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PriceCurr() As Double
            Get
                Try 
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.PriceCurrColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PriceCurr' in table 'spGetMissOutMaturedCshHoldingToGenerateMa"& _ 
                            "turity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.PriceCurrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PurchaseYTM() As Double
            Get
                Try 
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.PurchaseYTMColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PurchaseYTM' in table 'spGetMissOutMaturedCshHoldingToGenerat"& _ 
                            "eMaturity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.PurchaseYTMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValueYTM() As Double
            Get
                Try 
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.ValueYTMColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ValueYTM' in table 'spGetMissOutMaturedCshHoldingToGenerateMat"& _ 
                            "urity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.ValueYTMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccruedInterest() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.AccruedInterestColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccruedInterest' in table 'spGetMissOutMaturedCshHoldingToGene"& _ 
                            "rateMaturity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.AccruedInterestColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
