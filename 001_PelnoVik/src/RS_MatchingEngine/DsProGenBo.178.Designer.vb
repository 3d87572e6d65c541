Option Strict Off
Option Explicit On

Namespace RS_MatchingEngine
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class LorvoVexPositionMstHstRow
        Inherits Global.System.Data.DataRow
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExPreAcqSC() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexPositionMstHst.ExPreAcqSCColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.ExPreAcqSCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PreAcqSC() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexPositionMstHst.PreAcqSCColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.PreAcqSCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TestValue() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexPositionMstHst.TestValueColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.TestValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vaHedgeTagKey() As String
            Get
                Return CType(Me(Me.tableLorvoVexPositionMstHst.vaHedgeTagKeyColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.vaHedgeTagKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property iMultiEvtFlag() As Integer
            Get
                Return CType(Me(Me.tableLorvoVexPositionMstHst.iMultiEvtFlagColumn),Integer)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.iMultiEvtFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property fPriceMultiple() As Double
            Get
                Return CType(Me(Me.tableLorvoVexPositionMstHst.fPriceMultipleColumn),Double)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.fPriceMultipleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property fRefPrice() As Double
            Get
                Return CType(Me(Me.tableLorvoVexPositionMstHst.fRefPriceColumn),Double)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.fRefPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property iDelta() As Short
            Get
                Return CType(Me(Me.tableLorvoVexPositionMstHst.iDeltaColumn),Short)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.iDeltaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValFlag() As Integer
            Get
                Return CType(Me(Me.tableLorvoVexPositionMstHst.ValFlagColumn),Integer)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.ValFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Duration() As Double
            Get
                Return CType(Me(Me.tableLorvoVexPositionMstHst.DurationColumn),Double)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.DurationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MaturityProfit() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexPositionMstHst.MaturityProfitColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.MaturityProfitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qInvType() As String
            Get
                Return CType(Me(Me.tableLorvoVexPositionMstHst.qInvTypeColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.qInvTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BCC() As String
            Get
                Return CType(Me(Me.tableLorvoVexPositionMstHst.BCCColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.BCCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CshMstAccruedValuation() As Integer
            Get
                Return CType(Me(Me.tableLorvoVexPositionMstHst.CshMstAccruedValuationColumn),Integer)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.CshMstAccruedValuationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PreAcqFC() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexPositionMstHst.PreAcqFCColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.PreAcqFCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GLPrefix() As String
            Get
                Return CType(Me(Me.tableLorvoVexPositionMstHst.GLPrefixColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.GLPrefixColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qAgentCode() As String
            Get
                Return CType(Me(Me.tableLorvoVexPositionMstHst.qAgentCodeColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.qAgentCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableLorvoVexPositionMstHst.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableLorvoVexPositionMstHst.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.KeyInByColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class pGetCurrentEquityHoldingByFIFORow
        Inherits Global.System.Data.DataRow
        
        Private tablepGetCurrentEquityHoldingByFIFO As pGetCurrentEquityHoldingByFIFODataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablepGetCurrentEquityHoldingByFIFO = CType(Me.Table,pGetCurrentEquityHoldingByFIFODataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qMasterID() As String
            Get
                Return CType(Me(Me.tablepGetCurrentEquityHoldingByFIFO.qMasterIDColumn),String)
            End Get
            Set
                Me(Me.tablepGetCurrentEquityHoldingByFIFO.qMasterIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tablepGetCurrentEquityHoldingByFIFO.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tablepGetCurrentEquityHoldingByFIFO.qFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                Return CType(Me(Me.tablepGetCurrentEquityHoldingByFIFO.qStockCodeColumn),String)
            End Get
            Set
                Me(Me.tablepGetCurrentEquityHoldingByFIFO.qStockCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnitFaceValue() As Decimal
            Get
                Return CType(Me(Me.tablepGetCurrentEquityHoldingByFIFO.UnitFaceValueColumn),Decimal)
            End Get
            Set
                Me(Me.tablepGetCurrentEquityHoldingByFIFO.UnitFaceValueColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
