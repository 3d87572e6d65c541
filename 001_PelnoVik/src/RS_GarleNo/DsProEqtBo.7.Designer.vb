Option Strict Off
Option Explicit On

Namespace RS_GarleNo
Partial Public Class DsProEqtBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class pvaaEqtBonusFreezeUnitTrnViewRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FreezeDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablepvaaEqtBonusFreezeUnitTrnView.FreezeDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FreezeDate' in table 'pvaaEqtBonusFreezeUnitTrnView' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvaaEqtBonusFreezeUnitTrnView.FreezeDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyinDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablepvaaEqtBonusFreezeUnitTrnView.KeyinDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KeyinDate' in table 'pvaaEqtBonusFreezeUnitTrnView' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvaaEqtBonusFreezeUnitTrnView.KeyinDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Try 
                    Return CType(Me(Me.tablepvaaEqtBonusFreezeUnitTrnView.KeyInByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KeyInBy' in table 'pvaaEqtBonusFreezeUnitTrnView' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvaaEqtBonusFreezeUnitTrnView.KeyInByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qMasterID() As String
            Get
                Return CType(Me(Me.tablepvaaEqtBonusFreezeUnitTrnView.qMasterIDColumn),String)
            End Get
            Set
                Me(Me.tablepvaaEqtBonusFreezeUnitTrnView.qMasterIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qProductType() As String
            Get
                Return CType(Me(Me.tablepvaaEqtBonusFreezeUnitTrnView.qProductTypeColumn),String)
            End Get
            Set
                Me(Me.tablepvaaEqtBonusFreezeUnitTrnView.qProductTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PurchaseDate() As Date
            Get
                Return CType(Me(Me.tablepvaaEqtBonusFreezeUnitTrnView.PurchaseDateColumn),Date)
            End Get
            Set
                Me(Me.tablepvaaEqtBonusFreezeUnitTrnView.PurchaseDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MarketValueDate() As Date
            Get
                Return CType(Me(Me.tablepvaaEqtBonusFreezeUnitTrnView.MarketValueDateColumn),Date)
            End Get
            Set
                Me(Me.tablepvaaEqtBonusFreezeUnitTrnView.MarketValueDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MaturityDate() As Date
            Get
                Return CType(Me(Me.tablepvaaEqtBonusFreezeUnitTrnView.MaturityDateColumn),Date)
            End Get
            Set
                Me(Me.tablepvaaEqtBonusFreezeUnitTrnView.MaturityDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tablepvaaEqtBonusFreezeUnitTrnView.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tablepvaaEqtBonusFreezeUnitTrnView.qFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                Return CType(Me(Me.tablepvaaEqtBonusFreezeUnitTrnView.qStockCodeColumn),String)
            End Get
            Set
                Me(Me.tablepvaaEqtBonusFreezeUnitTrnView.qStockCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ParcelID() As String
            Get
                Return CType(Me(Me.tablepvaaEqtBonusFreezeUnitTrnView.ParcelIDColumn),String)
            End Get
            Set
                Me(Me.tablepvaaEqtBonusFreezeUnitTrnView.ParcelIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnitFaceValue() As Decimal
            Get
                Return CType(Me(Me.tablepvaaEqtBonusFreezeUnitTrnView.UnitFaceValueColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvaaEqtBonusFreezeUnitTrnView.UnitFaceValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CostSC() As Decimal
            Get
                Return CType(Me(Me.tablepvaaEqtBonusFreezeUnitTrnView.CostSCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvaaEqtBonusFreezeUnitTrnView.CostSCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CostFC() As Decimal
            Get
                Return CType(Me(Me.tablepvaaEqtBonusFreezeUnitTrnView.CostFCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvaaEqtBonusFreezeUnitTrnView.CostFCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Status() As String
            Get
                Return CType(Me(Me.tablepvaaEqtBonusFreezeUnitTrnView.StatusColumn),String)
            End Get
            Set
                Me(Me.tablepvaaEqtBonusFreezeUnitTrnView.StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BookValue() As Decimal
            Get
                Return CType(Me(Me.tablepvaaEqtBonusFreezeUnitTrnView.BookValueColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvaaEqtBonusFreezeUnitTrnView.BookValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BookValue1Int() As Decimal
            Get
                Return CType(Me(Me.tablepvaaEqtBonusFreezeUnitTrnView.BookValue1IntColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvaaEqtBonusFreezeUnitTrnView.BookValue1IntColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MarketValueSC() As Decimal
            Get
                Return CType(Me(Me.tablepvaaEqtBonusFreezeUnitTrnView.MarketValueSCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvaaEqtBonusFreezeUnitTrnView.MarketValueSCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MarketValueFC() As Decimal
            Get
                Return CType(Me(Me.tablepvaaEqtBonusFreezeUnitTrnView.MarketValueFCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvaaEqtBonusFreezeUnitTrnView.MarketValueFCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RefMarketValueFC() As Decimal
            Get
                Return CType(Me(Me.tablepvaaEqtBonusFreezeUnitTrnView.RefMarketValueFCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvaaEqtBonusFreezeUnitTrnView.RefMarketValueFCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LastMarketValue() As Decimal
            Get
                Return CType(Me(Me.tablepvaaEqtBonusFreezeUnitTrnView.LastMarketValueColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvaaEqtBonusFreezeUnitTrnView.LastMarketValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnrealisedGainsStock() As Decimal
            Get
                Return CType(Me(Me.tablepvaaEqtBonusFreezeUnitTrnView.UnrealisedGainsStockColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvaaEqtBonusFreezeUnitTrnView.UnrealisedGainsStockColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DRGainsStock() As String
            Get
                Return CType(Me(Me.tablepvaaEqtBonusFreezeUnitTrnView.DRGainsStockColumn),String)
            End Get
            Set
                Me(Me.tablepvaaEqtBonusFreezeUnitTrnView.DRGainsStockColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRGainsStock() As String
            Get
                Return CType(Me(Me.tablepvaaEqtBonusFreezeUnitTrnView.CRGainsStockColumn),String)
            End Get
            Set
                Me(Me.tablepvaaEqtBonusFreezeUnitTrnView.CRGainsStockColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnrealisedGainsExchg() As Decimal
            Get
                Return CType(Me(Me.tablepvaaEqtBonusFreezeUnitTrnView.UnrealisedGainsExchgColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvaaEqtBonusFreezeUnitTrnView.UnrealisedGainsExchgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DRGainsExchg() As String
            Get
                Return CType(Me(Me.tablepvaaEqtBonusFreezeUnitTrnView.DRGainsExchgColumn),String)
            End Get
            Set
                Me(Me.tablepvaaEqtBonusFreezeUnitTrnView.DRGainsExchgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRGainsExchg() As String
            Get
                Return CType(Me(Me.tablepvaaEqtBonusFreezeUnitTrnView.CRGainsExchgColumn),String)
            End Get
            Set
                Me(Me.tablepvaaEqtBonusFreezeUnitTrnView.CRGainsExchgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValGains() As Decimal
            Get
                Return CType(Me(Me.tablepvaaEqtBonusFreezeUnitTrnView.ValGainsColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvaaEqtBonusFreezeUnitTrnView.ValGainsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CheckValReturn() As Double
            Get
                Return CType(Me(Me.tablepvaaEqtBonusFreezeUnitTrnView.CheckValReturnColumn),Double)
            End Get
            Set
                Me(Me.tablepvaaEqtBonusFreezeUnitTrnView.CheckValReturnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Ratio() As Double
            Get
                Return CType(Me(Me.tablepvaaEqtBonusFreezeUnitTrnView.RatioColumn),Double)
            End Get
            Set
                Me(Me.tablepvaaEqtBonusFreezeUnitTrnView.RatioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PriceCurr() As Double
            Get
                Return CType(Me(Me.tablepvaaEqtBonusFreezeUnitTrnView.PriceCurrColumn),Double)
            End Get
            Set
                Me(Me.tablepvaaEqtBonusFreezeUnitTrnView.PriceCurrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PurchaseYTM() As Double
            Get
                Return CType(Me(Me.tablepvaaEqtBonusFreezeUnitTrnView.PurchaseYTMColumn),Double)
            End Get
            Set
                Me(Me.tablepvaaEqtBonusFreezeUnitTrnView.PurchaseYTMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValueYTM() As Double
            Get
                Return CType(Me(Me.tablepvaaEqtBonusFreezeUnitTrnView.ValueYTMColumn),Double)
            End Get
            Set
                Me(Me.tablepvaaEqtBonusFreezeUnitTrnView.ValueYTMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccruedInterest() As Decimal
            Get
                Return CType(Me(Me.tablepvaaEqtBonusFreezeUnitTrnView.AccruedInterestColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvaaEqtBonusFreezeUnitTrnView.AccruedInterestColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DRAccruedInt() As String
            Get
                Return CType(Me(Me.tablepvaaEqtBonusFreezeUnitTrnView.DRAccruedIntColumn),String)
            End Get
            Set
                Me(Me.tablepvaaEqtBonusFreezeUnitTrnView.DRAccruedIntColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRAccruedInt() As String
            Get
                Return CType(Me(Me.tablepvaaEqtBonusFreezeUnitTrnView.CRAccruedIntColumn),String)
            End Get
            Set
                Me(Me.tablepvaaEqtBonusFreezeUnitTrnView.CRAccruedIntColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AmortAccreation() As Decimal
            Get
                Return CType(Me(Me.tablepvaaEqtBonusFreezeUnitTrnView.AmortAccreationColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvaaEqtBonusFreezeUnitTrnView.AmortAccreationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DRAmortAccre() As String
            Get
                Return CType(Me(Me.tablepvaaEqtBonusFreezeUnitTrnView.DRAmortAccreColumn),String)
            End Get
            Set
                Me(Me.tablepvaaEqtBonusFreezeUnitTrnView.DRAmortAccreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRAmortAccre() As String
            Get
                Return CType(Me(Me.tablepvaaEqtBonusFreezeUnitTrnView.CRAmortAccreColumn),String)
            End Get
            Set
                Me(Me.tablepvaaEqtBonusFreezeUnitTrnView.CRAmortAccreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Diminution() As Decimal
            Get
                Return CType(Me(Me.tablepvaaEqtBonusFreezeUnitTrnView.DiminutionColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvaaEqtBonusFreezeUnitTrnView.DiminutionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DRDiminution() As String
            Get
                Return CType(Me(Me.tablepvaaEqtBonusFreezeUnitTrnView.DRDiminutionColumn),String)
            End Get
            Set
                Me(Me.tablepvaaEqtBonusFreezeUnitTrnView.DRDiminutionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRDiminution() As String
            Get
                Return CType(Me(Me.tablepvaaEqtBonusFreezeUnitTrnView.CRDiminutionColumn),String)
            End Get
            Set
                Me(Me.tablepvaaEqtBonusFreezeUnitTrnView.CRDiminutionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qBankAccNo() As String
            Get
                Return CType(Me(Me.tablepvaaEqtBonusFreezeUnitTrnView.qBankAccNoColumn),String)
            End Get
            Set
                Me(Me.tablepvaaEqtBonusFreezeUnitTrnView.qBankAccNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CloseCycle() As Integer
            Get
                Return CType(Me(Me.tablepvaaEqtBonusFreezeUnitTrnView.CloseCycleColumn),Integer)
            End Get
            Set
                Me(Me.tablepvaaEqtBonusFreezeUnitTrnView.CloseCycleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LCD() As Date
            Get
                Return CType(Me(Me.tablepvaaEqtBonusFreezeUnitTrnView.LCDColumn),Date)
            End Get
            Set
                Me(Me.tablepvaaEqtBonusFreezeUnitTrnView.LCDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NCD() As Date
            Get
                Return CType(Me(Me.tablepvaaEqtBonusFreezeUnitTrnView.NCDColumn),Date)
            End Get
            Set
                Me(Me.tablepvaaEqtBonusFreezeUnitTrnView.NCDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BndCalc_c() As Double
            Get
                Return CType(Me(Me.tablepvaaEqtBonusFreezeUnitTrnView.BndCalc_cColumn),Double)
            End Get
            Set
                Me(Me.tablepvaaEqtBonusFreezeUnitTrnView.BndCalc_cColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExFaceValue() As Decimal
            Get
                Return CType(Me(Me.tablepvaaEqtBonusFreezeUnitTrnView.ExFaceValueColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvaaEqtBonusFreezeUnitTrnView.ExFaceValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExPreAcq() As Decimal
            Get
                Return CType(Me(Me.tablepvaaEqtBonusFreezeUnitTrnView.ExPreAcqColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvaaEqtBonusFreezeUnitTrnView.ExPreAcqColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExPreAcqSC() As Decimal
            Get
                Return CType(Me(Me.tablepvaaEqtBonusFreezeUnitTrnView.ExPreAcqSCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvaaEqtBonusFreezeUnitTrnView.ExPreAcqSCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PreAcqSC() As Decimal
            Get
                Return CType(Me(Me.tablepvaaEqtBonusFreezeUnitTrnView.PreAcqSCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvaaEqtBonusFreezeUnitTrnView.PreAcqSCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Expr4() As Date
            Get
                Return CType(Me(Me.tablepvaaEqtBonusFreezeUnitTrnView.Expr4Column),Date)
            End Get
            Set
                Me(Me.tablepvaaEqtBonusFreezeUnitTrnView.Expr4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Expr5() As String
            Get
                Return CType(Me(Me.tablepvaaEqtBonusFreezeUnitTrnView.Expr5Column),String)
            End Get
            Set
                Me(Me.tablepvaaEqtBonusFreezeUnitTrnView.Expr5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TestValue() As Decimal
            Get
                Return CType(Me(Me.tablepvaaEqtBonusFreezeUnitTrnView.TestValueColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvaaEqtBonusFreezeUnitTrnView.TestValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DevCostFC() As Decimal
            Get
                Return CType(Me(Me.tablepvaaEqtBonusFreezeUnitTrnView.DevCostFCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvaaEqtBonusFreezeUnitTrnView.DevCostFCColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
