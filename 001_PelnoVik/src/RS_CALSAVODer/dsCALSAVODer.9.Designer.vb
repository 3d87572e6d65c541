Option Strict Off
Option Explicit On

Namespace RS_CALSAVODer
Partial Public Class dsCALSAVODer
    Inherits Global.System.Data.DataSet
    
    Partial Public Class pvaaDerSecurityPDFSelectRow
        Inherits Global.System.Data.DataRow
        
        Private tablepvaaDerSecurityPDFSelect As pvaaDerSecurityPDFSelectDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ComplianceAssetClass() As String
            Get
                Return CType(Me(Me.tablepvaaDerSecurityPDFSelect.ComplianceAssetClassColumn),String)
            End Get
            Set
                Me(Me.tablepvaaDerSecurityPDFSelect.ComplianceAssetClassColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockName() As String
            Get
                Return CType(Me(Me.tablepvaaDerSecurityPDFSelect.StockNameColumn),String)
            End Get
            Set
                Me(Me.tablepvaaDerSecurityPDFSelect.StockNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Description() As String
            Get
                Return CType(Me(Me.tablepvaaDerSecurityPDFSelect.DescriptionColumn),String)
            End Get
            Set
                Me(Me.tablepvaaDerSecurityPDFSelect.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qProductType() As String
            Get
                Return CType(Me(Me.tablepvaaDerSecurityPDFSelect.qProductTypeColumn),String)
            End Get
            Set
                Me(Me.tablepvaaDerSecurityPDFSelect.qProductTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValMethod() As String
            Get
                Return CType(Me(Me.tablepvaaDerSecurityPDFSelect.ValMethodColumn),String)
            End Get
            Set
                Me(Me.tablepvaaDerSecurityPDFSelect.ValMethodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IssuedSize() As Double
            Get
                Return CType(Me(Me.tablepvaaDerSecurityPDFSelect.IssuedSizeColumn),Double)
            End Get
            Set
                Me(Me.tablepvaaDerSecurityPDFSelect.IssuedSizeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qIssuerCode() As String
            Get
                Return CType(Me(Me.tablepvaaDerSecurityPDFSelect.qIssuerCodeColumn),String)
            End Get
            Set
                Me(Me.tablepvaaDerSecurityPDFSelect.qIssuerCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qKLSESector() As Short
            Get
                Return CType(Me(Me.tablepvaaDerSecurityPDFSelect.qKLSESectorColumn),Short)
            End Get
            Set
                Me(Me.tablepvaaDerSecurityPDFSelect.qKLSESectorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qIntSector() As Short
            Get
                Return CType(Me(Me.tablepvaaDerSecurityPDFSelect.qIntSectorColumn),Short)
            End Get
            Set
                Me(Me.tablepvaaDerSecurityPDFSelect.qIntSectorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qAssetAccType() As String
            Get
                Return CType(Me(Me.tablepvaaDerSecurityPDFSelect.qAssetAccTypeColumn),String)
            End Get
            Set
                Me(Me.tablepvaaDerSecurityPDFSelect.qAssetAccTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockCurrency() As String
            Get
                Return CType(Me(Me.tablepvaaDerSecurityPDFSelect.StockCurrencyColumn),String)
            End Get
            Set
                Me(Me.tablepvaaDerSecurityPDFSelect.StockCurrencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCountryID() As String
            Get
                Return CType(Me(Me.tablepvaaDerSecurityPDFSelect.qCountryIDColumn),String)
            End Get
            Set
                Me(Me.tablepvaaDerSecurityPDFSelect.qCountryIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Inactive() As Short
            Get
                Return CType(Me(Me.tablepvaaDerSecurityPDFSelect.InactiveColumn),Short)
            End Get
            Set
                Me(Me.tablepvaaDerSecurityPDFSelect.InactiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockCycle() As Integer
            Get
                Return CType(Me(Me.tablepvaaDerSecurityPDFSelect.StockCycleColumn),Integer)
            End Get
            Set
                Me(Me.tablepvaaDerSecurityPDFSelect.StockCycleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LowCostMV() As Integer
            Get
                Return CType(Me(Me.tablepvaaDerSecurityPDFSelect.LowCostMVColumn),Integer)
            End Get
            Set
                Me(Me.tablepvaaDerSecurityPDFSelect.LowCostMVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ListedFlag() As Short
            Get
                Return CType(Me(Me.tablepvaaDerSecurityPDFSelect.ListedFlagColumn),Short)
            End Get
            Set
                Me(Me.tablepvaaDerSecurityPDFSelect.ListedFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IslamicFlag() As Short
            Get
                Return CType(Me(Me.tablepvaaDerSecurityPDFSelect.IslamicFlagColumn),Short)
            End Get
            Set
                Me(Me.tablepvaaDerSecurityPDFSelect.IslamicFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tablepvaaDerSecurityPDFSelect.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tablepvaaDerSecurityPDFSelect.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tablepvaaDerSecurityPDFSelect.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tablepvaaDerSecurityPDFSelect.KeyInByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RebatableFlag() As Boolean
            Get
                Return CType(Me(Me.tablepvaaDerSecurityPDFSelect.RebatableFlagColumn),Boolean)
            End Get
            Set
                Me(Me.tablepvaaDerSecurityPDFSelect.RebatableFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RebateFeeRate() As Decimal
            Get
                Return CType(Me(Me.tablepvaaDerSecurityPDFSelect.RebateFeeRateColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvaaDerSecurityPDFSelect.RebateFeeRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IDSource() As Integer
            Get
                Return CType(Me(Me.tablepvaaDerSecurityPDFSelect.IDSourceColumn),Integer)
            End Get
            Set
                Me(Me.tablepvaaDerSecurityPDFSelect.IDSourceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qDerType() As String
            Get
                Return CType(Me(Me.tablepvaaDerSecurityPDFSelect.qDerTypeColumn),String)
            End Get
            Set
                Me(Me.tablepvaaDerSecurityPDFSelect.qDerTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCPCode() As String
            Get
                Return CType(Me(Me.tablepvaaDerSecurityPDFSelect.qCPCodeColumn),String)
            End Get
            Set
                Me(Me.tablepvaaDerSecurityPDFSelect.qCPCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Exchange() As String
            Get
                Return CType(Me(Me.tablepvaaDerSecurityPDFSelect.ExchangeColumn),String)
            End Get
            Set
                Me(Me.tablepvaaDerSecurityPDFSelect.ExchangeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MaturityDate() As Date
            Get
                Return CType(Me(Me.tablepvaaDerSecurityPDFSelect.MaturityDateColumn),Date)
            End Get
            Set
                Me(Me.tablepvaaDerSecurityPDFSelect.MaturityDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property fPriceMultiple() As Double
            Get
                Return CType(Me(Me.tablepvaaDerSecurityPDFSelect.fPriceMultipleColumn),Double)
            End Get
            Set
                Me(Me.tablepvaaDerSecurityPDFSelect.fPriceMultipleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property iContractMultiple() As Integer
            Get
                Return CType(Me(Me.tablepvaaDerSecurityPDFSelect.iContractMultipleColumn),Integer)
            End Get
            Set
                Me(Me.tablepvaaDerSecurityPDFSelect.iContractMultipleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property mnSpotMthDep() As Decimal
            Get
                Return CType(Me(Me.tablepvaaDerSecurityPDFSelect.mnSpotMthDepColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvaaDerSecurityPDFSelect.mnSpotMthDepColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property mnBackMthDep() As Decimal
            Get
                Return CType(Me(Me.tablepvaaDerSecurityPDFSelect.mnBackMthDepColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvaaDerSecurityPDFSelect.mnBackMthDepColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property mnSpreadDep() As Decimal
            Get
                Return CType(Me(Me.tablepvaaDerSecurityPDFSelect.mnSpreadDepColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvaaDerSecurityPDFSelect.mnSpreadDepColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property mnClearingFee() As Decimal
            Get
                Return CType(Me(Me.tablepvaaDerSecurityPDFSelect.mnClearingFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvaaDerSecurityPDFSelect.mnClearingFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property iMaxContractLimit() As Integer
            Get
                Return CType(Me(Me.tablepvaaDerSecurityPDFSelect.iMaxContractLimitColumn),Integer)
            End Get
            Set
                Me(Me.tablepvaaDerSecurityPDFSelect.iMaxContractLimitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vaOptType_PutCall() As String
            Get
                Return CType(Me(Me.tablepvaaDerSecurityPDFSelect.vaOptType_PutCallColumn),String)
            End Get
            Set
                Me(Me.tablepvaaDerSecurityPDFSelect.vaOptType_PutCallColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vaOptType_AE() As String
            Get
                Return CType(Me(Me.tablepvaaDerSecurityPDFSelect.vaOptType_AEColumn),String)
            End Get
            Set
                Me(Me.tablepvaaDerSecurityPDFSelect.vaOptType_AEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property fStrikePrice() As Double
            Get
                Return CType(Me(Me.tablepvaaDerSecurityPDFSelect.fStrikePriceColumn),Double)
            End Get
            Set
                Me(Me.tablepvaaDerSecurityPDFSelect.fStrikePriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vaLinkedAsset() As String
            Get
                Return CType(Me(Me.tablepvaaDerSecurityPDFSelect.vaLinkedAssetColumn),String)
            End Get
            Set
                Me(Me.tablepvaaDerSecurityPDFSelect.vaLinkedAssetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property fIntRate() As Double
            Get
                Return CType(Me(Me.tablepvaaDerSecurityPDFSelect.fIntRateColumn),Double)
            End Get
            Set
                Me(Me.tablepvaaDerSecurityPDFSelect.fIntRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property dtLCD() As Date
            Get
                Return CType(Me(Me.tablepvaaDerSecurityPDFSelect.dtLCDColumn),Date)
            End Get
            Set
                Me(Me.tablepvaaDerSecurityPDFSelect.dtLCDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property dtNCD() As Date
            Get
                Return CType(Me(Me.tablepvaaDerSecurityPDFSelect.dtNCDColumn),Date)
            End Get
            Set
                Me(Me.tablepvaaDerSecurityPDFSelect.dtNCDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCurrencyCode() As String
            Get
                Return CType(Me(Me.tablepvaaDerSecurityPDFSelect.qCurrencyCodeColumn),String)
            End Get
            Set
                Me(Me.tablepvaaDerSecurityPDFSelect.qCurrencyCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DerTypeDesc() As String
            Get
                Return CType(Me(Me.tablepvaaDerSecurityPDFSelect.DerTypeDescColumn),String)
            End Get
            Set
                Me(Me.tablepvaaDerSecurityPDFSelect.DerTypeDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vaFloatIndex() As String
            Get
                Return CType(Me(Me.tablepvaaDerSecurityPDFSelect.vaFloatIndexColumn),String)
            End Get
            Set
                Me(Me.tablepvaaDerSecurityPDFSelect.vaFloatIndexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property iFrecuency() As Integer
            Get
                Return CType(Me(Me.tablepvaaDerSecurityPDFSelect.iFrecuencyColumn),Integer)
            End Get
            Set
                Me(Me.tablepvaaDerSecurityPDFSelect.iFrecuencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFloatCurrency() As String
            Get
                Return CType(Me(Me.tablepvaaDerSecurityPDFSelect.qFloatCurrencyColumn),String)
            End Get
            Set
                Me(Me.tablepvaaDerSecurityPDFSelect.qFloatCurrencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Basis() As Integer
            Get
                Return CType(Me(Me.tablepvaaDerSecurityPDFSelect.BasisColumn),Integer)
            End Get
            Set
                Me(Me.tablepvaaDerSecurityPDFSelect.BasisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCurrencyPair() As String
            Get
                Return CType(Me(Me.tablepvaaDerSecurityPDFSelect.qCurrencyPairColumn),String)
            End Get
            Set
                Me(Me.tablepvaaDerSecurityPDFSelect.qCurrencyPairColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property iCalcMethod() As Short
            Get
                Return CType(Me(Me.tablepvaaDerSecurityPDFSelect.iCalcMethodColumn),Short)
            End Get
            Set
                Me(Me.tablepvaaDerSecurityPDFSelect.iCalcMethodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCommAssetClass() As String
            Get
                Return CType(Me(Me.tablepvaaDerSecurityPDFSelect.qCommAssetClassColumn),String)
            End Get
            Set
                Me(Me.tablepvaaDerSecurityPDFSelect.qCommAssetClassColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qUTFLink() As String
            Get
                Return CType(Me(Me.tablepvaaDerSecurityPDFSelect.qUTFLinkColumn),String)
            End Get
            Set
                Me(Me.tablepvaaDerSecurityPDFSelect.qUTFLinkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GuaranteedEndDate() As Date
            Get
                Return CType(Me(Me.tablepvaaDerSecurityPDFSelect.GuaranteedEndDateColumn),Date)
            End Get
            Set
                Me(Me.tablepvaaDerSecurityPDFSelect.GuaranteedEndDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IssueDate() As Date
            Get
                Return CType(Me(Me.tablepvaaDerSecurityPDFSelect.IssueDateColumn),Date)
            End Get
            Set
                Me(Me.tablepvaaDerSecurityPDFSelect.IssueDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property iTotalObsPeriod() As Short
            Get
                Return CType(Me(Me.tablepvaaDerSecurityPDFSelect.iTotalObsPeriodColumn),Short)
            End Get
            Set
                Me(Me.tablepvaaDerSecurityPDFSelect.iTotalObsPeriodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DerDescription() As String
            Get
                Return CType(Me(Me.tablepvaaDerSecurityPDFSelect.DerDescriptionColumn),String)
            End Get
            Set
                Me(Me.tablepvaaDerSecurityPDFSelect.DerDescriptionColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class aaDerAttributeCodeCalsavoRow
        Inherits Global.System.Data.DataRow
        
        Private tableaaDerAttributeCodeCalsavo As aaDerAttributeCodeCalsavoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableaaDerAttributeCodeCalsavo = CType(Me.Table,aaDerAttributeCodeCalsavoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AttributeCode() As String
            Get
                Return CType(Me(Me.tableaaDerAttributeCodeCalsavo.AttributeCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaDerAttributeCodeCalsavo.AttributeCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AttributeCodeType() As String
            Get
                Return CType(Me(Me.tableaaDerAttributeCodeCalsavo.AttributeCodeTypeColumn),String)
            End Get
            Set
                Me(Me.tableaaDerAttributeCodeCalsavo.AttributeCodeTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Description() As String
            Get
                Return CType(Me(Me.tableaaDerAttributeCodeCalsavo.DescriptionColumn),String)
            End Get
            Set
                Me(Me.tableaaDerAttributeCodeCalsavo.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableaaDerAttributeCodeCalsavo.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableaaDerAttributeCodeCalsavo.KeyInByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableaaDerAttributeCodeCalsavo.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableaaDerAttributeCodeCalsavo.KeyInDateColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class aaDerAttributeCalsavoRow
        Inherits Global.System.Data.DataRow
        
        Private tableaaDerAttributeCalsavo As aaDerAttributeCalsavoDataTable
        
    End Class
    
End Class
End Namespace
