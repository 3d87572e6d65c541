Namespace RS_WelneRio
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class pvLorvoVexPositionMstHstGetBndHoldingSelectRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExFaceValue() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.ExFaceValueColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.ExFaceValueColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExPreAcq() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.ExPreAcqColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.ExPreAcqColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExPreAcqSC() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.ExPreAcqSCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.ExPreAcqSCColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PreAcqSC() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.PreAcqSCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.PreAcqSCColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TestValue() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.TestValueColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.TestValueColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.KeyInDateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.KeyInByColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qBndLink() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.qBndLinkColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.qBndLinkColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ISINCode() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.ISINCodeColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.ISINCodeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qAssetClass() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.qAssetClassColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.qAssetClassColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockName() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.StockNameColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.StockNameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Description() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.DescriptionColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.DescriptionColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qIssuerCode() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.qIssuerCodeColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.qIssuerCodeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IssuedSize() As Double
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.IssuedSizeColumn),Double)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.IssuedSizeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qAssetAccType() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.qAssetAccTypeColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.qAssetAccTypeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockCurrency() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.StockCurrencyColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.StockCurrencyColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCountryID() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.qCountryIDColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.qCountryIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Inactive() As Short
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.InactiveColumn),Short)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.InactiveColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockCycle() As Integer
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.StockCycleColumn),Integer)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.StockCycleColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LowCostMV() As Integer
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.LowCostMVColumn),Integer)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.LowCostMVColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ListedFlag() As Short
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.ListedFlagColumn),Short)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.ListedFlagColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IslamicFlag() As Short
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.IslamicFlagColumn),Short)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.IslamicFlagColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BndSecqRank() As Double
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.BndSecqRankColumn),Double)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.BndSecqRankColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RatingAgency() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.RatingAgencyColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.RatingAgencyColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SingleIssue() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.SingleIssueColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.SingleIssueColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Frequency() As Short
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.FrequencyColumn),Short)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.FrequencyColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Coupon() As Double
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.CouponColumn),Double)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.CouponColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BndSecMaturityDate() As Date
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.BndSecMaturityDateColumn),Date)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.BndSecMaturityDateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExcelBasis() As Short
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.ExcelBasisColumn),Short)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.ExcelBasisColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HolBasis() As Short
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.HolBasisColumn),Short)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.HolBasisColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Spread() As Double
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.SpreadColumn),Double)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.SpreadColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LCDAdj() As Short
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.LCDAdjColumn),Short)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.LCDAdjColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NCDAdj() As Short
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.NCDAdjColumn),Short)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.NCDAdjColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BndSecLCD() As Date
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.BndSecLCDColumn),Date)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.BndSecLCDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BndSecNCD() As Date
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.BndSecNCDColumn),Date)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.BndSecNCDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MaturityDate4NCD() As Date
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.MaturityDate4NCDColumn),Date)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.MaturityDate4NCDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qBondType() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.qBondTypeColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.qBondTypeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SpecialValuation() As Boolean
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.SpecialValuationColumn),Boolean)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.SpecialValuationColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreditScore() As Double
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.CreditScoreColumn),Double)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.CreditScoreColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BndCustodian() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.BndCustodianColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.BndCustodianColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SecuredFlag() As Short
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.SecuredFlagColumn),Short)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.SecuredFlagColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ForeignStock() As Short
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.ForeignStockColumn),Short)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.ForeignStockColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CallableDate() As Date
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.CallableDateColumn),Date)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.CallableDateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BndTypeDesc() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.BndTypeDescColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.BndTypeDescColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Term() As Short
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.TermColumn),Short)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.TermColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property _Class() As Short
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.ClassColumn),Short)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.ClassColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PayCoupon() As Short
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.PayCouponColumn),Short)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBndHoldingSelect.PayCouponColumn) = value
            End Set
        End Property
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class pLorvoVexSettTranRow
        Inherits Global.System.Data.DataRow
        
        Private tablepLorvoVexSettTran As pLorvoVexSettTranDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablepLorvoVexSettTran = CType(Me.Table,pLorvoVexSettTranDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qSettleID() As String
            Get
                Return CType(Me(Me.tablepLorvoVexSettTran.qSettleIDColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.qSettleIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qSubSettleID() As String
            Get
                Return CType(Me(Me.tablepLorvoVexSettTran.qSubSettleIDColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.qSubSettleIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettleDate() As Date
            Get
                Return CType(Me(Me.tablepLorvoVexSettTran.SettleDateColumn),Date)
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.SettleDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccDate() As Date
            Get
                Return CType(Me(Me.tablepLorvoVexSettTran.AccDateColumn),Date)
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.AccDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RevDate() As Date
            Get
                Return CType(Me(Me.tablepLorvoVexSettTran.RevDateColumn),Date)
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.RevDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qEventTrxID() As String
            Get
                Return CType(Me(Me.tablepLorvoVexSettTran.qEventTrxIDColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.qEventTrxIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Remarks() As String
            Get
                Return CType(Me(Me.tablepLorvoVexSettTran.RemarksColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.RemarksColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tablepLorvoVexSettTran.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.qFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCurrencyCode() As String
            Get
                Return CType(Me(Me.tablepLorvoVexSettTran.qCurrencyCodeColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.qCurrencyCodeColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
