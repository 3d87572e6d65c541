Option Strict Off
Option Explicit On

Namespace RS_Accounting
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class pvLorvoVexPositionTrnGetTrnMstExtRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettFlag() As Short
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.SettFlagColumn),Short)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.SettFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ReversalFlag() As Short
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.ReversalFlagColumn),Short)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.ReversalFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TrialBalanceRef() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.TrialBalanceRefColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.TrialBalanceRefColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qMasterID() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.qMasterIDColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.qMasterIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qEvtDeclareID() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.qEvtDeclareIDColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.qEvtDeclareIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PurchaseDate() As Date
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.PurchaseDateColumn),Date)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.PurchaseDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CapProcDate() As Date
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.CapProcDateColumn),Date)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.CapProcDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ProcessDate() As Date
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.ProcessDateColumn),Date)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.ProcessDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CrossTrade() As Short
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.CrossTradeColumn),Short)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.CrossTradeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ContraTrade() As Short
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.ContraTradeColumn),Short)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.ContraTradeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LCD() As Date
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.LCDColumn),Date)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.LCDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NCD() As Date
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.NCDColumn),Date)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.NCDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ParcelID() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.ParcelIDColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.ParcelIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CshRollOverFlag() As Integer
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.CshRollOverFlagColumn),Integer)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.CshRollOverFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ShortSellStatus() As Integer
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.ShortSellStatusColumn),Integer)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.ShortSellStatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qInvType() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.qInvTypeColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.qInvTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BCC() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.BCCColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.BCCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DealerKeyInDate() As Date
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.DealerKeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.DealerKeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DealerKeyInBy() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.DealerKeyInByColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.DealerKeyInByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.KeyInByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FixedRate() As Double
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.FixedRateColumn),Double)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.FixedRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FloatRate() As Double
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.FloatRateColumn),Double)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.FloatRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FloatIndex() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.FloatIndexColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.FloatIndexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Frequency() As Integer
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.FrequencyColumn),Integer)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.FrequencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DayCountBasis() As Integer
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.DayCountBasisColumn),Integer)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.DayCountBasisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SecondCurrency() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.SecondCurrencyColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.SecondCurrencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValCode() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.ValCodeColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.ValCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MstWSPrice() As Double
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.MstWSPriceColumn),Double)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.MstWSPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SecFixedRate() As Double
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.SecFixedRateColumn),Double)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.SecFixedRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SecFloatIndex() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.SecFloatIndexColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.SecFloatIndexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DerType() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.DerTypeColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.DerTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SecondPrincipal() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.SecondPrincipalColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.SecondPrincipalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnderlyingAsset() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.UnderlyingAssetColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.UnderlyingAssetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property fPriceMultiple() As Double
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.fPriceMultipleColumn),Double)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.fPriceMultipleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SellYTM() As Double
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.SellYTMColumn),Double)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.SellYTMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AmortYTM() As Double
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.AmortYTMColumn),Double)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.AmortYTMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BaseMasterUnits() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.BaseMasterUnitsColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.BaseMasterUnitsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExFaceValue() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.ExFaceValueColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.ExFaceValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettMode() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.SettModeColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.SettModeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SCTranNetProceed() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.SCTranNetProceedColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.SCTranNetProceedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SCNetInvAmt() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.SCNetInvAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.SCNetInvAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SellParcelID() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.SellParcelIDColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.SellParcelIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CshTrnAccruedValuation() As Integer
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.CshTrnAccruedValuationColumn),Integer)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.CshTrnAccruedValuationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ParcelAveFlag() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.ParcelAveFlagColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.ParcelAveFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ZeroRatePriceOK() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.ZeroRatePriceOKColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.ZeroRatePriceOKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValMethod() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.ValMethodColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.ValMethodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RecalcTran() As Short
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.RecalcTranColumn),Short)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.RecalcTranColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UPFrCharRate() As Double
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.UPFrCharRateColumn),Double)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.UPFrCharRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UPFrCharAmt() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.UPFrCharAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.UPFrCharAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CpgUpFrAmt() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.CpgUpFrAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.CpgUpFrAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BaseCommRate() As Double
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.BaseCommRateColumn),Double)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.BaseCommRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BaseCommAmt() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.BaseCommAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.BaseCommAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CpgCommAmt() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.CpgCommAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.CpgCommAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ServiceFee() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.ServiceFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.ServiceFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ReleaseControl() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.ReleaseControlColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.ReleaseControlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HWM() As Double
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.HWMColumn),Double)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetTrnMstExt.HWMColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
