Namespace RS_SysaVel
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class LorvoVexPositionMstHstRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnitFaceValue() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexPositionMstHst.UnitFaceValueColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.UnitFaceValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CostSC() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexPositionMstHst.CostSCColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.CostSCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CostFC() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexPositionMstHst.CostFCColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.CostFCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DevCostFC() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexPositionMstHst.DevCostFCColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.DevCostFCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Status() As String
            Get
                Return CType(Me(Me.tableLorvoVexPositionMstHst.StatusColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BookValue() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexPositionMstHst.BookValueColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.BookValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BookValue1Int() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexPositionMstHst.BookValue1IntColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.BookValue1IntColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MarketValueSC() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexPositionMstHst.MarketValueSCColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.MarketValueSCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MarketValueFC() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexPositionMstHst.MarketValueFCColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.MarketValueFCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RefMarketValueFC() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexPositionMstHst.RefMarketValueFCColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.RefMarketValueFCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LastMarketValue() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexPositionMstHst.LastMarketValueColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.LastMarketValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExchgRate() As Double
            Get
                Return CType(Me(Me.tableLorvoVexPositionMstHst.ExchgRateColumn),Double)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.ExchgRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnrealisedGainsStock() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexPositionMstHst.UnrealisedGainsStockColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.UnrealisedGainsStockColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DRGainsStock() As String
            Get
                Return CType(Me(Me.tableLorvoVexPositionMstHst.DRGainsStockColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.DRGainsStockColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRGainsStock() As String
            Get
                Return CType(Me(Me.tableLorvoVexPositionMstHst.CRGainsStockColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.CRGainsStockColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnrealisedGainsExchg() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexPositionMstHst.UnrealisedGainsExchgColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.UnrealisedGainsExchgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DRGainsExchg() As String
            Get
                Return CType(Me(Me.tableLorvoVexPositionMstHst.DRGainsExchgColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.DRGainsExchgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRGainsExchg() As String
            Get
                Return CType(Me(Me.tableLorvoVexPositionMstHst.CRGainsExchgColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.CRGainsExchgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TIncome() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexPositionMstHst.TIncomeColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.TIncomeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TRealisedGain() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexPositionMstHst.TRealisedGainColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.TRealisedGainColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TRealisedGainFX() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexPositionMstHst.TRealisedGainFXColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.TRealisedGainFXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TUnrealisedGainsStock() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexPositionMstHst.TUnrealisedGainsStockColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.TUnrealisedGainsStockColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TUnrealisedGainsExchg() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexPositionMstHst.TUnrealisedGainsExchgColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.TUnrealisedGainsExchgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValGains() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexPositionMstHst.ValGainsColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.ValGainsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CheckValReturn() As Double
            Get
                Return CType(Me(Me.tableLorvoVexPositionMstHst.CheckValReturnColumn),Double)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.CheckValReturnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Ratio() As Double
            Get
                Return CType(Me(Me.tableLorvoVexPositionMstHst.RatioColumn),Double)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.RatioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PriceCurr() As Double
            Get
                Return CType(Me(Me.tableLorvoVexPositionMstHst.PriceCurrColumn),Double)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.PriceCurrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PurchaseYTM() As Double
            Get
                Return CType(Me(Me.tableLorvoVexPositionMstHst.PurchaseYTMColumn),Double)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.PurchaseYTMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AmortYTM() As Double
            Get
                Return CType(Me(Me.tableLorvoVexPositionMstHst.AmortYTMColumn),Double)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.AmortYTMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValueYTM() As Double
            Get
                Return CType(Me(Me.tableLorvoVexPositionMstHst.ValueYTMColumn),Double)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.ValueYTMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccruedInterestSC() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexPositionMstHst.AccruedInterestSCColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.AccruedInterestSCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccruedInterest() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexPositionMstHst.AccruedInterestColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.AccruedInterestColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DRAccruedInt() As String
            Get
                Return CType(Me(Me.tableLorvoVexPositionMstHst.DRAccruedIntColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.DRAccruedIntColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRAccruedInt() As String
            Get
                Return CType(Me(Me.tableLorvoVexPositionMstHst.CRAccruedIntColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.CRAccruedIntColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccIntFx() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexPositionMstHst.AccIntFxColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.AccIntFxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DrAccIntFx() As String
            Get
                Return CType(Me(Me.tableLorvoVexPositionMstHst.DrAccIntFxColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.DrAccIntFxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CrAccIntFx() As String
            Get
                Return CType(Me(Me.tableLorvoVexPositionMstHst.CrAccIntFxColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.CrAccIntFxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AmortAccreationSC() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexPositionMstHst.AmortAccreationSCColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.AmortAccreationSCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AmortAccreation() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexPositionMstHst.AmortAccreationColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.AmortAccreationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DRAmortAccre() As String
            Get
                Return CType(Me(Me.tableLorvoVexPositionMstHst.DRAmortAccreColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.DRAmortAccreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRAmortAccre() As String
            Get
                Return CType(Me(Me.tableLorvoVexPositionMstHst.CRAmortAccreColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.CRAmortAccreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AmortAccreFX() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexPositionMstHst.AmortAccreFXColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.AmortAccreFXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DrAmortAccreFX() As String
            Get
                Return CType(Me(Me.tableLorvoVexPositionMstHst.DrAmortAccreFXColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.DrAmortAccreFXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CrAmortAccreFX() As String
            Get
                Return CType(Me(Me.tableLorvoVexPositionMstHst.CrAmortAccreFXColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.CrAmortAccreFXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Diminution() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexPositionMstHst.DiminutionColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.DiminutionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DRDiminution() As String
            Get
                Return CType(Me(Me.tableLorvoVexPositionMstHst.DRDiminutionColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.DRDiminutionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRDiminution() As String
            Get
                Return CType(Me(Me.tableLorvoVexPositionMstHst.CRDiminutionColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.CRDiminutionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ECLTest() As Integer
            Get
                Return CType(Me(Me.tableLorvoVexPositionMstHst.ECLTestColumn),Integer)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.ECLTestColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValMethod() As String
            Get
                Return CType(Me(Me.tableLorvoVexPositionMstHst.ValMethodColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.ValMethodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property WTHTax() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexPositionMstHst.WTHTaxColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.WTHTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DrWTHTax() As String
            Get
                Return CType(Me(Me.tableLorvoVexPositionMstHst.DrWTHTaxColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.DrWTHTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CrWTHTax() As String
            Get
                Return CType(Me(Me.tableLorvoVexPositionMstHst.CrWTHTaxColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.CrWTHTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qBankAccNo() As String
            Get
                Return CType(Me(Me.tableLorvoVexPositionMstHst.qBankAccNoColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.qBankAccNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qIntSector() As Short
            Get
                Return CType(Me(Me.tableLorvoVexPositionMstHst.qIntSectorColumn),Short)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.qIntSectorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qRank() As Double
            Get
                Return CType(Me(Me.tableLorvoVexPositionMstHst.qRankColumn),Double)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.qRankColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Board() As String
            Get
                Return CType(Me(Me.tableLorvoVexPositionMstHst.BoardColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.BoardColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CloseCycle() As Integer
            Get
                Return CType(Me(Me.tableLorvoVexPositionMstHst.CloseCycleColumn),Integer)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.CloseCycleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LCD() As Date
            Get
                Return CType(Me(Me.tableLorvoVexPositionMstHst.LCDColumn),Date)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.LCDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NCD() As Date
            Get
                Return CType(Me(Me.tableLorvoVexPositionMstHst.NCDColumn),Date)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.NCDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BndCalc_c() As Double
            Get
                Return CType(Me(Me.tableLorvoVexPositionMstHst.BndCalc_cColumn),Double)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.BndCalc_cColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExFaceValue() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexPositionMstHst.ExFaceValueColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.ExFaceValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExPreAcq() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexPositionMstHst.ExPreAcqColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.ExPreAcqColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
