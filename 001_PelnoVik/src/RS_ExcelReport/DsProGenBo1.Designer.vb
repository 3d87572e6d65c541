Namespace RS_ExcelReport
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class pvLorvoVexPositionMstHstGetDerHoldingSelectDataTable
        Inherits Global.System.Data.TypedTableBase(Of pvLorvoVexPositionMstHstGetDerHoldingSelectRow)
        
        Private columnRebatableFlag As Global.System.Data.DataColumn
        
        Private columnRebateFeeRate As Global.System.Data.DataColumn
        
        Private columnIDSource As Global.System.Data.DataColumn
        
        Private columnqDerLink1 As Global.System.Data.DataColumn
        
        Private columnqStockCode2 As Global.System.Data.DataColumn
        
        Private columnqDerType As Global.System.Data.DataColumn
        
        Private columnqCPCode As Global.System.Data.DataColumn
        
        Private columnExchange As Global.System.Data.DataColumn
        
        Private columnMaturityDate1 As Global.System.Data.DataColumn
        
        Private columnfPriceMultiple1 As Global.System.Data.DataColumn
        
        Private columniContractMultiple As Global.System.Data.DataColumn
        
        Private columnmnSpotMthDep As Global.System.Data.DataColumn
        
        Private columnmnBackMthDep As Global.System.Data.DataColumn
        
        Private columnmnSpreadDep As Global.System.Data.DataColumn
        
        Private columnmnClearingFee As Global.System.Data.DataColumn
        
        Private columniMaxContractLimit As Global.System.Data.DataColumn
        
        Private columnvaOptType_PutCall As Global.System.Data.DataColumn
        
        Private columnvaOptType_AE As Global.System.Data.DataColumn
        
        Private columnfStrikePrice As Global.System.Data.DataColumn
        
        Private columnvaLinkedAsset As Global.System.Data.DataColumn
        
        Private columnfIntRate As Global.System.Data.DataColumn
        
        Private columndtLCD As Global.System.Data.DataColumn
        
        Private columndtNCD As Global.System.Data.DataColumn
        
        Private columnqCurrencyCode As Global.System.Data.DataColumn
        
        Private columnvaFloatIndex As Global.System.Data.DataColumn
        
        Private columniFrecuency As Global.System.Data.DataColumn
        
        Private columnBasis As Global.System.Data.DataColumn
        
        Private columnqFloatCurrency As Global.System.Data.DataColumn
        
        Private columniCalcMethod As Global.System.Data.DataColumn
        
        Private columnqCurrencyPair As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RebatableFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRebatableFlag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RebateFeeRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRebateFeeRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IDSourceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDSource
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qDerLink1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnqDerLink1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qStockCode2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnqStockCode2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qDerTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqDerType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qCPCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqCPCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ExchangeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExchange
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MaturityDate1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaturityDate1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property fPriceMultiple1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnfPriceMultiple1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property iContractMultipleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columniContractMultiple
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property mnSpotMthDepColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmnSpotMthDep
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property mnBackMthDepColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmnBackMthDep
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property mnSpreadDepColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmnSpreadDep
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property mnClearingFeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmnClearingFee
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property iMaxContractLimitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columniMaxContractLimit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property vaOptType_PutCallColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvaOptType_PutCall
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property vaOptType_AEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvaOptType_AE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property fStrikePriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfStrikePrice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property vaLinkedAssetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvaLinkedAsset
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property fIntRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfIntRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property dtLCDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndtLCD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property dtNCDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndtNCD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qCurrencyCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqCurrencyCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property vaFloatIndexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvaFloatIndex
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property iFrecuencyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columniFrecuency
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BasisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBasis
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qFloatCurrencyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqFloatCurrency
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property iCalcMethodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columniCalcMethod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qCurrencyPairColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqCurrencyPair
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As pvLorvoVexPositionMstHstGetDerHoldingSelectRow
            Get
                Return CType(Me.Rows(index),pvLorvoVexPositionMstHstGetDerHoldingSelectRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pvLorvoVexPositionMstHstGetDerHoldingSelectRowChanging As pvLorvoVexPositionMstHstGetDerHoldingSelectRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pvLorvoVexPositionMstHstGetDerHoldingSelectRowChanged As pvLorvoVexPositionMstHstGetDerHoldingSelectRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pvLorvoVexPositionMstHstGetDerHoldingSelectRowDeleting As pvLorvoVexPositionMstHstGetDerHoldingSelectRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pvLorvoVexPositionMstHstGetDerHoldingSelectRowDeleted As pvLorvoVexPositionMstHstGetDerHoldingSelectRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddpvLorvoVexPositionMstHstGetDerHoldingSelectRow(ByVal row As pvLorvoVexPositionMstHstGetDerHoldingSelectRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddpvLorvoVexPositionMstHstGetDerHoldingSelectRow( _
                    ByVal qMasterFlag As Integer,  _
                    ByVal HistoryDate As Date,  _
                    ByVal qMasterID As String,  _
                    ByVal qProductType As String,  _
                    ByVal PurchaseDate As Date,  _
                    ByVal MarketValueDate As Date,  _
                    ByVal MaturityDate As Date,  _
                    ByVal qFundCode As String,  _
                    ByVal qStockCode As String,  _
                    ByVal ParcelID As String,  _
                    ByVal UnitFaceValue As Decimal,  _
                    ByVal CostSC As Decimal,  _
                    ByVal CostFC As Decimal,  _
                    ByVal DevCostFC As Decimal,  _
                    ByVal Status As String,  _
                    ByVal BookValue As Decimal,  _
                    ByVal BookValue1Int As Decimal,  _
                    ByVal MarketValueSC As Decimal,  _
                    ByVal MarketValueFC As Decimal,  _
                    ByVal RefMarketValueFC As Decimal,  _
                    ByVal LastMarketValue As Decimal,  _
                    ByVal ExchgRate As Double,  _
                    ByVal UnrealisedGainsStock As Decimal,  _
                    ByVal DRGainsStock As String,  _
                    ByVal CRGainsStock As String,  _
                    ByVal UnrealisedGainsExchg As Decimal,  _
                    ByVal DRGainsExchg As String,  _
                    ByVal CRGainsExchg As String,  _
                    ByVal TIncome As Decimal,  _
                    ByVal TRealisedGain As Decimal,  _
                    ByVal TRealisedGainFX As Decimal,  _
                    ByVal TUnrealisedGainsStock As Decimal,  _
                    ByVal TUnrealisedGainsExchg As Decimal,  _
                    ByVal ValGains As Decimal,  _
                    ByVal CheckValReturn As Double,  _
                    ByVal Ratio As Double,  _
                    ByVal PriceCurr As Double,  _
                    ByVal PurchaseYTM As Double,  _
                    ByVal ValueYTM As Double,  _
                    ByVal AccruedInterest As Decimal,  _
                    ByVal DRAccruedInt As String,  _
                    ByVal CRAccruedInt As String,  _
                    ByVal AmortAccreation As Decimal,  _
                    ByVal DRAmortAccre As String,  _
                    ByVal CRAmortAccre As String,  _
                    ByVal Diminution As Decimal,  _
                    ByVal DRDiminution As String,  _
                    ByVal CRDiminution As String,  _
                    ByVal qBankAccNo As String,  _
                    ByVal qIntSector As Short,  _
                    ByVal qRank As Double,  _
                    ByVal Board As String,  _
                    ByVal CloseCycle As Integer,  _
                    ByVal LCD As Date,  _
                    ByVal NCD As Date,  _
                    ByVal BndCalc_c As Double,  _
                    ByVal ExFaceValue As Decimal,  _
                    ByVal ExPreAcq As Decimal,  _
                    ByVal ExPreAcqSC As Decimal,  _
                    ByVal PreAcqSC As Decimal,  _
                    ByVal TestValue As Decimal,  _
                    ByVal vaHedgeTagKey As String,  _
                    ByVal iMultiEvtFlag As Integer,  _
                    ByVal fPriceMultiple As Double,  _
                    ByVal fRefPrice As Double,  _
                    ByVal iDelta As Short,  _
                    ByVal ValFlag As Integer,  _
                    ByVal Duration As Double,  _
                    ByVal MaturityProfit As Decimal,  _
                    ByVal qInvType As String,  _
                    ByVal BCC As String,  _
                    ByVal KeyInDate As Date,  _
                    ByVal KeyInBy As String,  _
                    ByVal qStockCode1 As String,  _
                    ByVal qEqtLink As String,  _
                    ByVal qBndLink As String,  _
                    ByVal qCshLink As String,  _
                    ByVal qDerLink As String,  _
                    ByVal ISINCode As String,  _
                    ByVal qAssetClass As String,  _
                    ByVal ComplianceAssetClass As String,  _
                    ByVal StockName As String,  _
                    ByVal Description As String,  _
                    ByVal qProductType1 As String,  _
                    ByVal IssuedSize As Double,  _
                    ByVal qIssuerCode As String,  _
                    ByVal qKLSESector As Short,  _
                    ByVal qIntSector1 As Short,  _
                    ByVal qAssetAccType As String,  _
                    ByVal StockCurrency As String,  _
                    ByVal qCountryID As String,  _
                    ByVal Inactive As Short,  _
                    ByVal StockCycle As Integer,  _
                    ByVal LowCostMV As Integer,  _
                    ByVal ListedFlag As Short,  _
                    ByVal IslamicFlag As Short,  _
                    ByVal KeyInDate1 As Date,  _
                    ByVal KeyInBy1 As String,  _
                    ByVal RebatableFlag As Boolean,  _
                    ByVal RebateFeeRate As Decimal,  _
                    ByVal IDSource As Integer,  _
                    ByVal qDerLink1 As String,  _
                    ByVal qStockCode2 As String,  _
                    ByVal qDerType As String,  _
                    ByVal qCPCode As String,  _
                    ByVal Exchange As String,  _
                    ByVal MaturityDate1 As Date,  _
                    ByVal fPriceMultiple1 As Double,  _
                    ByVal iContractMultiple As Integer,  _
                    ByVal mnSpotMthDep As Decimal,  _
                    ByVal mnBackMthDep As Decimal,  _
                    ByVal mnSpreadDep As Decimal,  _
                    ByVal mnClearingFee As Decimal,  _
                    ByVal iMaxContractLimit As Integer,  _
                    ByVal vaOptType_PutCall As String,  _
                    ByVal vaOptType_AE As String,  _
                    ByVal fStrikePrice As Double,  _
                    ByVal vaLinkedAsset As String,  _
                    ByVal fIntRate As Double,  _
                    ByVal dtLCD As Date,  _
                    ByVal dtNCD As Date,  _
                    ByVal qCurrencyCode As String,  _
                    ByVal vaFloatIndex As String,  _
                    ByVal iFrecuency As Integer,  _
                    ByVal Basis As Integer,  _
                    ByVal qFloatCurrency As String,  _
                    ByVal iCalcMethod As Short,  _
                    ByVal qCurrencyPair As String) As pvLorvoVexPositionMstHstGetDerHoldingSelectRow
            Dim rowpvLorvoVexPositionMstHstGetDerHoldingSelectRow As pvLorvoVexPositionMstHstGetDerHoldingSelectRow = CType(Me.NewRow,pvLorvoVexPositionMstHstGetDerHoldingSelectRow)
            Dim columnValuesArray() As Object = New Object() {qMasterFlag, HistoryDate, qMasterID, qProductType, PurchaseDate, MarketValueDate, MaturityDate, qFundCode, qStockCode, ParcelID, UnitFaceValue, CostSC, CostFC, DevCostFC, Status, BookValue, BookValue1Int, MarketValueSC, MarketValueFC, RefMarketValueFC, LastMarketValue, ExchgRate, UnrealisedGainsStock, DRGainsStock, CRGainsStock, UnrealisedGainsExchg, DRGainsExchg, CRGainsExchg, TIncome, TRealisedGain, TRealisedGainFX, TUnrealisedGainsStock, TUnrealisedGainsExchg, ValGains, CheckValReturn, Ratio, PriceCurr, PurchaseYTM, ValueYTM, AccruedInterest, DRAccruedInt, CRAccruedInt, AmortAccreation, DRAmortAccre, CRAmortAccre, Diminution, DRDiminution, CRDiminution, qBankAccNo, qIntSector, qRank, Board, CloseCycle, LCD, NCD, BndCalc_c, ExFaceValue, ExPreAcq, ExPreAcqSC, PreAcqSC, TestValue, vaHedgeTagKey, iMultiEvtFlag, fPriceMultiple, fRefPrice, iDelta, ValFlag, Duration, MaturityProfit, qInvType, BCC, KeyInDate, KeyInBy, qStockCode1, qEqtLink, qBndLink, qCshLink, qDerLink, ISINCode, qAssetClass, ComplianceAssetClass, StockName, Description, qProductType1, IssuedSize, qIssuerCode, qKLSESector, qIntSector1, qAssetAccType, StockCurrency, qCountryID, Inactive, StockCycle, LowCostMV, ListedFlag, IslamicFlag, KeyInDate1, KeyInBy1, RebatableFlag, RebateFeeRate, IDSource, qDerLink1, qStockCode2, qDerType, qCPCode, Exchange, MaturityDate1, fPriceMultiple1, iContractMultiple, mnSpotMthDep, mnBackMthDep, mnSpreadDep, mnClearingFee, iMaxContractLimit, vaOptType_PutCall, vaOptType_AE, fStrikePrice, vaLinkedAsset, fIntRate, dtLCD, dtNCD, qCurrencyCode, vaFloatIndex, iFrecuency, Basis, qFloatCurrency, iCalcMethod, qCurrencyPair}
            rowpvLorvoVexPositionMstHstGetDerHoldingSelectRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowpvLorvoVexPositionMstHstGetDerHoldingSelectRow)
            Return rowpvLorvoVexPositionMstHstGetDerHoldingSelectRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As pvLorvoVexPositionMstHstGetDerHoldingSelectDataTable = CType(MyBase.Clone,pvLorvoVexPositionMstHstGetDerHoldingSelectDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New pvLorvoVexPositionMstHstGetDerHoldingSelectDataTable()
        End Function
        
    End Class
    
End Class
End Namespace
