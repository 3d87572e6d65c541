Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace RS_RadarDerivative
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class pvLorvoVexPositionMstHstGetDerHoldingSelectDataTable
            Inherits TypedTableBase(Of pvLorvoVexPositionMstHstGetDerHoldingSelectRow)
            
            ''' <summary>
            ''' Cached references to this table's columns, one field per column, filled by InitVars.
            ''' Each stays Nothing until InitVars has run against a schema that contains a column of
            ''' that name.
            ''' </summary>
            Private columnqMasterFlag As DataColumn
            
            ''' <summary>
            ''' ItemArray puts element i of the Add overload's value list into the column at index
            ''' i. HistoryDate is element 1, so the schema's second column must be the one named
            ''' HistoryDate for the by-name binding in InitVars and the positional fill to agree.
            ''' </summary>
            Private columnHistoryDate As DataColumn
            
            Private columnqMasterID As DataColumn
            
            ''' <summary>
            ''' qProductType is element 3 of the value list and qProductType1 is element 83. The two
            ''' are far apart, so moving one of them means recounting the whole list between them.
            ''' </summary>
            Private columnqProductType As DataColumn
            
            ''' <summary>
            ''' Elements 4, 5 and 6 are three Dates in a row: PurchaseDate, MarketValueDate and
            ''' MaturityDate. Reordering them in the value list compiles and runs without error and
            ''' stores each date under another name.
            ''' </summary>
            Private columnPurchaseDate As DataColumn
            
            Private columnMarketValueDate As DataColumn
            
            Private columnMaturityDate As DataColumn
            
            ''' <summary>
            ''' Elements 7 to 9 (qFundCode, qStockCode, ParcelID) are consecutive Strings. A swap
            ''' among them goes unnoticed because every value converts.
            ''' </summary>
            Private columnqFundCode As DataColumn
            
            Private columnqStockCode As DataColumn
            
            Private columnParcelID As DataColumn
            
            ''' <summary>
            ''' UnitFaceValue starts a run of four Decimals, elements 10 to 13, ending at DevCostFC.
            ''' Any reordering inside the run stores the amounts under the wrong names.
            ''' </summary>
            Private columnUnitFaceValue As DataColumn
            
            Private columnCostSC As DataColumn
            
            Private columnCostFC As DataColumn
            
            Private columnDevCostFC As DataColumn
            
            ''' <summary>
            ''' Status is element 14 and is a String between Decimal neighbours at 13 and 15. A
            ''' one-place shift here is more likely to fail conversion than a shift among same-typed
            ''' columns.
            ''' </summary>
            Private columnStatus As DataColumn
            
            ''' <summary>
            ''' BookValue begins a second Decimal run, elements 15 to 20, which ends at
            ''' LastMarketValue.
            ''' </summary>
            Private columnBookValue As DataColumn
            
            Private columnBookValue1Int As DataColumn
            
            Private columnMarketValueSC As DataColumn
            
            Private columnMarketValueFC As DataColumn
            
            Private columnRefMarketValueFC As DataColumn
            
            Private columnLastMarketValue As DataColumn
            
            ''' <summary>
            ''' The Add overload passes ExchgRate as a Double. The amounts around it, at elements 20
            ''' and 22, are passed as Decimal.
            ''' </summary>
            Private columnExchgRate As DataColumn
            
            ''' <summary>
            ''' From here the value list repeats one pattern: a Decimal amount followed by a DR
            ''' String and a CR String. UnrealisedGainsStock is element 22, with DRGainsStock and
            ''' CRGainsStock at 23 and 24.
            ''' </summary>
            Private columnUnrealisedGainsStock As DataColumn
            
            ''' <summary>
            ''' DRGainsStock and its CR partner are passed as Strings, not amounts. Swapping the two
            ''' in the value list raises nothing, because both are text.
            ''' </summary>
            Private columnDRGainsStock As DataColumn
            
            Private columnCRGainsStock As DataColumn
            
            ''' <summary>
            ''' UnrealisedGainsExchg, element 25, is followed by DRGainsExchg at 26 and CRGainsExchg
            ''' at 27, the same Decimal-then-DR-then-CR triple as the stock columns before it.
            ''' </summary>
            Private columnUnrealisedGainsExchg As DataColumn
            
            Private columnDRGainsExchg As DataColumn
            
            Private columnCRGainsExchg As DataColumn
            
            ''' <summary>
            ''' Elements 28 to 33, from TIncome to ValGains, are six consecutive Decimals. This is
            ''' the longest same-typed run among the amounts, so it is where a misordered value list
            ''' is hardest to spot.
            ''' </summary>
            Private columnTIncome As DataColumn
            
            Private columnTRealisedGain As DataColumn
            
            Private columnTRealisedGainFX As DataColumn
            
            Private columnTUnrealisedGainsStock As DataColumn
            
            Private columnTUnrealisedGainsExchg As DataColumn
            
            Private columnValGains As DataColumn
            
            ''' <summary>
            ''' Elements 34 to 38, from CheckValReturn to ValueYTM, are five Doubles in a row.
            ''' </summary>
            Private columnCheckValReturn As DataColumn
            
            Private columnRatio As DataColumn
            
            Private columnPriceCurr As DataColumn
            
            Private columnPurchaseYTM As DataColumn
            
            Private columnValueYTM As DataColumn
            
            ''' <summary>
            ''' AccruedInterest, element 39, opens another Decimal, DR, CR triple. The next two
            ''' triples follow it directly: AmortAccreation at 42 to 44 and Diminution at 45 to 47.
            ''' </summary>
            Private columnAccruedInterest As DataColumn
            
            Private columnDRAccruedInt As DataColumn
            
            Private columnCRAccruedInt As DataColumn
            
            Private columnAmortAccreation As DataColumn
            
            Private columnDRAmortAccre As DataColumn
            
            Private columnCRAmortAccre As DataColumn
            
            Private columnDiminution As DataColumn
            
            Private columnDRDiminution As DataColumn
            
            Private columnCRDiminution As DataColumn
            
            ''' <summary>
            ''' qBankAccNo is element 48, the String that closes the run of triples. qIntSector
            ''' follows it as a Short.
            ''' </summary>
            Private columnqBankAccNo As DataColumn
            
            ''' <summary>
            ''' qIntSector, element 49, and qIntSector1, element 87, are both passed as Short. Each
            ''' is bound by its own name in InitVars and filled from its own parameter.
            ''' </summary>
            Private columnqIntSector As DataColumn
            
            ''' <summary>
            ''' The Add overload passes qRank as a Double.
            ''' </summary>
            Private columnqRank As DataColumn
            
            Private columnBoard As DataColumn
            
            ''' <summary>
            ''' The Add overload passes CloseCycle as an Integer.
            ''' </summary>
            Private columnCloseCycle As DataColumn
            
            ''' <summary>
            ''' LCD and NCD are elements 53 and 54, both Dates. dtLCD and dtNCD, at 119 and 120, are
            ''' separate Date columns. Nothing links the two pairs, so changing one pair leaves the
            ''' other untouched.
            ''' </summary>
            Private columnLCD As DataColumn
            
            Private columnNCD As DataColumn
            
            ''' <summary>
            ''' The Add overload passes BndCalc_c as a Double. The underscore is part of the column
            ''' name that InitVars looks up.
            ''' </summary>
            Private columnBndCalc_c As DataColumn
            
            ''' <summary>
            ''' Elements 56 to 60, from ExFaceValue to TestValue, are five consecutive Decimals.
            ''' </summary>
            Private columnExFaceValue As DataColumn
            
            Private columnExPreAcq As DataColumn
            
            Private columnExPreAcqSC As DataColumn
            
            Private columnPreAcqSC As DataColumn
            
            Private columnTestValue As DataColumn
            
            ''' <summary>
            ''' vaHedgeTagKey is element 61 and is passed as a String.
            ''' </summary>
            Private columnvaHedgeTagKey As DataColumn
            
            ''' <summary>
            ''' The Add overload passes iMultiEvtFlag as an Integer, not a Boolean, so it can hold
            ''' values other than 0 and 1.
            ''' </summary>
            Private columniMultiEvtFlag As DataColumn
            
            ''' <summary>
            ''' fPriceMultiple is element 63 and fPriceMultiple1 is element 107. Both are passed as
            ''' Double, and they are separate columns.
            ''' </summary>
            Private columnfPriceMultiple As DataColumn
            
            Private columnfRefPrice As DataColumn
            
            ''' <summary>
            ''' The Add overload passes iDelta as a Short. Values outside the Short range cannot be
            ''' passed through it.
            ''' </summary>
            Private columniDelta As DataColumn
            
            Private columnValFlag As DataColumn
            
            ''' <summary>
            ''' The Add overload passes Duration as a Double and MaturityProfit as a Decimal. They
            ''' are elements 67 and 68.
            ''' </summary>
            Private columnDuration As DataColumn
            
            Private columnMaturityProfit As DataColumn
            
            Private columnqInvType As DataColumn
            
            Private columnBCC As DataColumn
            
            ''' <summary>
            ''' KeyInDate and KeyInBy are elements 71 and 72. KeyInDate1 and KeyInBy1, at 96 and 97,
            ''' form a second, separate pair with the same types.
            ''' </summary>
            Private columnKeyInDate As DataColumn
            
            Private columnKeyInBy As DataColumn
            
            ''' <summary>
            ''' qStockCode1 is element 73 and sits in a run of twelve consecutive Strings, from
            ''' KeyInBy at 72 to qProductType1 at 83.
            ''' </summary>
            Private columnqStockCode1 As DataColumn
            
            ''' <summary>
            ''' qEqtLink, qBndLink, qCshLink and qDerLink are elements 74 to 77. qDerLink1, at 101,
            ''' is a different column with its own parameter.
            ''' </summary>
            Private columnqEqtLink As DataColumn
            
            Private columnqBndLink As DataColumn
            
            Private columnqCshLink As DataColumn
            
            Private columnqDerLink As DataColumn
            
            ''' <summary>
            ''' ISINCode through Description fill elements 78 to 82, still inside the twelve-String
            ''' run.
            ''' </summary>
            Private columnISINCode As DataColumn
            
            Private columnqAssetClass As DataColumn
            
            Private columnComplianceAssetClass As DataColumn
            
            Private columnStockName As DataColumn
            
            Private columnDescription As DataColumn
            
            Private columnqProductType1 As DataColumn
            
            ''' <summary>
            ''' The Add overload passes IssuedSize as a Double, element 84, and this ends the String
            ''' run.
            ''' </summary>
            Private columnIssuedSize As DataColumn
            
            Private columnqIssuerCode As DataColumn
            
            ''' <summary>
            ''' qKLSESector, element 86, is passed as a Short, as is qIntSector1 right after it.
            ''' </summary>
            Private columnqKLSESector As DataColumn
            
            Private columnqIntSector1 As DataColumn
            
            Private columnqAssetAccType As DataColumn
            
            Private columnStockCurrency As DataColumn
            
            Private columnqCountryID As DataColumn
            
            ''' <summary>
            ''' Inactive is element 91 and is passed as a Short, not a Boolean. The same holds for
            ''' ListedFlag and IslamicFlag at 94 and 95.
            ''' </summary>
            Private columnInactive As DataColumn
            
            ''' <summary>
            ''' StockCycle and LowCostMV are consecutive Integers, elements 92 and 93.
            ''' </summary>
            Private columnStockCycle As DataColumn
            
            Private columnLowCostMV As DataColumn
            
            Private columnListedFlag As DataColumn
            
            Private columnIslamicFlag As DataColumn
            
            Private columnKeyInDate1 As DataColumn
            
            Private columnKeyInBy1 As DataColumn
            
            ''' <summary>
            ''' RebatableFlag is element 98 and the only value the Add overload takes as a Boolean.
            ''' The other flag-like columns are passed as Short or Integer.
            ''' </summary>
            Private columnRebatableFlag As DataColumn
            
            ''' <summary>
            ''' The Add overload passes RebateFeeRate as a Decimal, element 99.
            ''' </summary>
            Private columnRebateFeeRate As DataColumn
            
            ''' <summary>
            ''' The Add overload passes IDSource as an Integer, element 100.
            ''' </summary>
            Private columnIDSource As DataColumn
            
            Private columnqDerLink1 As DataColumn
            
            ''' <summary>
            ''' qStockCode2 is element 102. It is the third stock-code column, after qStockCode at 8
            ''' and qStockCode1 at 73.
            ''' </summary>
            Private columnqStockCode2 As DataColumn
            
            Private columnqDerType As DataColumn
            
            Private columnqCPCode As DataColumn
            
            ''' <summary>
            ''' Exchange, element 105, closes a run of Strings that begins at qDerLink1.
            ''' </summary>
            Private columnExchange As DataColumn
            
            ''' <summary>
            ''' MaturityDate1, element 106, is a separate Date column from MaturityDate at element
            ''' 6.
            ''' </summary>
            Private columnMaturityDate1 As DataColumn
            
            Private columnfPriceMultiple1 As DataColumn
            
            ''' <summary>
            ''' The Add overload passes iContractMultiple as an Integer, while fPriceMultiple1 just
            ''' before it is a Double.
            ''' </summary>
            Private columniContractMultiple As DataColumn
            
            ''' <summary>
            ''' Elements 109 to 112, from mnSpotMthDep to mnClearingFee, are four consecutive
            ''' Decimals.
            ''' </summary>
            Private columnmnSpotMthDep As DataColumn
            
            Private columnmnBackMthDep As DataColumn
            
            Private columnmnSpreadDep As DataColumn
            
            Private columnmnClearingFee As DataColumn
            
            ''' <summary>
            ''' The Add overload passes iMaxContractLimit as an Integer, element 113.
            ''' </summary>
            Private columniMaxContractLimit As DataColumn
            
            ''' <summary>
            ''' vaOptType_PutCall and vaOptType_AE are consecutive Strings, elements 114 and 115.
            ''' </summary>
            Private columnvaOptType_PutCall As DataColumn
            
            Private columnvaOptType_AE As DataColumn
            
            ''' <summary>
            ''' The Add overload passes fStrikePrice as a Double, element 116.
            ''' </summary>
            Private columnfStrikePrice As DataColumn
            
            Private columnvaLinkedAsset As DataColumn
            
            ''' <summary>
            ''' The Add overload passes fIntRate as a Double, element 118, just before the Date pair
            ''' dtLCD and dtNCD.
            ''' </summary>
            Private columnfIntRate As DataColumn
            
            Private columndtLCD As DataColumn
            
            Private columndtNCD As DataColumn
            
            Private columnqCurrencyCode As DataColumn
            
            Private columnvaFloatIndex As DataColumn
            
            ''' <summary>
            ''' iFrecuency and Basis are consecutive Integers, elements 123 and 124. The misspelled
            ''' name is the one InitVars looks up.
            ''' </summary>
            Private columniFrecuency As DataColumn
            
            Private columnBasis As DataColumn
            
            Private columnqFloatCurrency As DataColumn
            
            ''' <summary>
            ''' The Add overload passes iCalcMethod as a Short, element 126.
            ''' </summary>
            Private columniCalcMethod As DataColumn
            
            Private columnqCurrencyPair As DataColumn
            
            ''' <summary>
            ''' The Add overload passes AmortYTM as a Double, element 128. The PurchaseYTM and
            ''' ValueYTM Doubles sit back at 37 and 38.
            ''' </summary>
            Private columnAmortYTM As DataColumn
            
            ''' <summary>
            ''' AccruedInterestSC is element 129. AccIntFx at 130 then opens a Decimal, Dr, Cr
            ''' triple at 130 to 132.
            ''' </summary>
            Private columnAccruedInterestSC As DataColumn
            
            Private columnAccIntFx As DataColumn
            
            Private columnDrAccIntFx As DataColumn
            
            Private columnCrAccIntFx As DataColumn
            
            ''' <summary>
            ''' AmortAccreationSC is element 133. AmortAccreFX at 134 then opens another Decimal,
            ''' Dr, Cr triple at 134 to 136.
            ''' </summary>
            Private columnAmortAccreationSC As DataColumn
            
            Private columnAmortAccreFX As DataColumn
            
            Private columnDrAmortAccreFX As DataColumn
            
            Private columnCrAmortAccreFX As DataColumn
            
            ''' <summary>
            ''' The Add overload passes ECLTest as an Integer, element 137.
            ''' </summary>
            Private columnECLTest As DataColumn
            
            ''' <summary>
            ''' ValMethod is element 138 and ValMethod1 is element 147. They are separate String
            ''' columns.
            ''' </summary>
            Private columnValMethod As DataColumn
            
            ''' <summary>
            ''' WTHTax, element 139, opens the last Decimal, Dr, Cr triple, which runs to CrWTHTax
            ''' at 141.
            ''' </summary>
            Private columnWTHTax As DataColumn
            
            Private columnDrWTHTax As DataColumn
            
            Private columnCrWTHTax As DataColumn
            
            ''' <summary>
            ''' The Add overload passes CshMstAccruedValuation as an Integer, element 142.
            ''' </summary>
            Private columnCshMstAccruedValuation As DataColumn
            
            ''' <summary>
            ''' The Add overload passes PreAcqFC as a Decimal, element 143, while ExPreAcqSC and
            ''' PreAcqSC sit at 58 and 59.
            ''' </summary>
            Private columnPreAcqFC As DataColumn
            
            Private columnGLPrefix As DataColumn
            
            Private columnqAgentCode As DataColumn
            
            Private columnqUTFLink As DataColumn
            
            ''' <summary>
            ''' ValMethod1 is the last element, index 147, so the value list has 148 entries, one
            ''' for each field declared here.
            ''' </summary>
            Private columnValMethod1 As DataColumn
            
            ''' <summary>
            ''' Declared with the typed handler so subscribers receive the typed row and need no
            ''' cast from DataRow.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event pvLorvoVexPositionMstHstGetDerHoldingSelectRowDeleting As pvLorvoVexPositionMstHstGetDerHoldingSelectRowChangeEventHandler
            
            ''' <summary>
            ''' Counterpart of the deleting event, using the same typed handler.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event pvLorvoVexPositionMstHstGetDerHoldingSelectRowDeleted As pvLorvoVexPositionMstHstGetDerHoldingSelectRowChangeEventHandler
            
            ''' <summary>
            ''' The row should be a detached row obtained from this table's NewRow. Adding a row
            ''' that belongs to another table, or one already in this table, throws
            ''' ArgumentException. A row that breaks a unique or primary-key constraint throws
            ''' ConstraintException and is not added.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overloads Sub AddpvLorvoVexPositionMstHstGetDerHoldingSelectRow(ByVal row As pvLorvoVexPositionMstHstGetDerHoldingSelectRow)
                ' DataRowCollection.Add throws ArgumentNullException for Nothing. Unlike the other
                ' overload, the caller sets values on the row before this call, and constraint
                ' checks on those values run here. On success the row's RowState goes from
                ' Detached to Added.
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Creates, fills and adds a row in one call and returns it. Every column must be given
            ''' a value, and this overload offers no way to store DBNull in a Date, numeric or
            ''' Boolean column. qStockCode, qStockCode1 and qStockCode2 are separate columns, as are
            ''' the other numbered names such as MaturityDate1, KeyInDate1 and ValMethod1. Each is
            ''' filled only from its own parameter.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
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
                        ByVal qCurrencyPair As String,  _
                        ByVal AmortYTM As Double,  _
                        ByVal AccruedInterestSC As Decimal,  _
                        ByVal AccIntFx As Decimal,  _
                        ByVal DrAccIntFx As String,  _
                        ByVal CrAccIntFx As String,  _
                        ByVal AmortAccreationSC As Decimal,  _
                        ByVal AmortAccreFX As Decimal,  _
                        ByVal DrAmortAccreFX As String,  _
                        ByVal CrAmortAccreFX As String,  _
                        ByVal ECLTest As Integer,  _
                        ByVal ValMethod As String,  _
                        ByVal WTHTax As Decimal,  _
                        ByVal DrWTHTax As String,  _
                        ByVal CrWTHTax As String,  _
                        ByVal CshMstAccruedValuation As Integer,  _
                        ByVal PreAcqFC As Decimal,  _
                        ByVal GLPrefix As String,  _
                        ByVal qAgentCode As String,  _
                        ByVal qUTFLink As String,  _
                        ByVal ValMethod1 As String) As pvLorvoVexPositionMstHstGetDerHoldingSelectRow
                ' NewRow gives a detached row with this table's schema and default values. It is
                ' not in Rows until the Add below.
                Dim rowpvLorvoVexPositionMstHstGetDerHoldingSelectRow As pvLorvoVexPositionMstHstGetDerHoldingSelectRow = CType(Me.NewRow,pvLorvoVexPositionMstHstGetDerHoldingSelectRow)
                ' Values go to columns purely by position, so this list must follow the table's
                ' column order exactly. Swapping two columns of the same type, such as CostSC and
                ' CostFC, raises no error and stores each amount in the other's column. A Date
                ' parameter cannot carry DBNull: a Date passed as Nothing arrives as 1/1/0001
                ' 00:00:00 and is stored as that date.
                Dim columnValuesArray() As Object = New Object() {qMasterFlag, HistoryDate, qMasterID, qProductType, PurchaseDate, MarketValueDate, MaturityDate, qFundCode, qStockCode, ParcelID, UnitFaceValue, CostSC, CostFC, DevCostFC, Status, BookValue, BookValue1Int, MarketValueSC, MarketValueFC, RefMarketValueFC, LastMarketValue, ExchgRate, UnrealisedGainsStock, DRGainsStock, CRGainsStock, UnrealisedGainsExchg, DRGainsExchg, CRGainsExchg, TIncome, TRealisedGain, TRealisedGainFX, TUnrealisedGainsStock, TUnrealisedGainsExchg, ValGains, CheckValReturn, Ratio, PriceCurr, PurchaseYTM, ValueYTM, AccruedInterest, DRAccruedInt, CRAccruedInt, AmortAccreation, DRAmortAccre, CRAmortAccre, Diminution, DRDiminution, CRDiminution, qBankAccNo, qIntSector, qRank, Board, CloseCycle, LCD, NCD, BndCalc_c, ExFaceValue, ExPreAcq, ExPreAcqSC, PreAcqSC, TestValue, vaHedgeTagKey, iMultiEvtFlag, fPriceMultiple, fRefPrice, iDelta, ValFlag, Duration, MaturityProfit, qInvType, BCC, KeyInDate, KeyInBy, qStockCode1, qEqtLink, qBndLink, qCshLink, qDerLink, ISINCode, qAssetClass, ComplianceAssetClass, StockName, Description, qProductType1, IssuedSize, qIssuerCode, qKLSESector, qIntSector1, qAssetAccType, StockCurrency, qCountryID, Inactive, StockCycle, LowCostMV, ListedFlag, IslamicFlag, KeyInDate1, KeyInBy1, RebatableFlag, RebateFeeRate, IDSource, qDerLink1, qStockCode2, qDerType, qCPCode, Exchange, MaturityDate1, fPriceMultiple1, iContractMultiple, mnSpotMthDep, mnBackMthDep, mnSpreadDep, mnClearingFee, iMaxContractLimit, vaOptType_PutCall, vaOptType_AE, fStrikePrice, vaLinkedAsset, fIntRate, dtLCD, dtNCD, qCurrencyCode, vaFloatIndex, iFrecuency, Basis, qFloatCurrency, iCalcMethod, qCurrencyPair, AmortYTM, AccruedInterestSC, AccIntFx, DrAccIntFx, CrAccIntFx, AmortAccreationSC, AmortAccreFX, DrAmortAccreFX, CrAmortAccreFX, ECLTest, ValMethod, WTHTax, DrWTHTax, CrWTHTax, CshMstAccruedValuation, PreAcqFC, GLPrefix, qAgentCode, qUTFLink, ValMethod1}
                ' Setting ItemArray throws if the array has more elements than the table has
                ' columns, or if a value cannot be converted to its column's type, and the row
                ' then stays detached. A Nothing string element counts as no value supplied, so
                ' that column keeps its default.
                rowpvLorvoVexPositionMstHstGetDerHoldingSelectRow.ItemArray = columnValuesArray
                ' All values are set while the row is still detached, so constraint checks run
                ' once here against the complete row. If Add throws, the row is not in the table
                ' and the caller never receives it.
                Me.Rows.Add(rowpvLorvoVexPositionMstHstGetDerHoldingSelectRow)
                ' The returned row is already in Rows, with RowState Added.
                Return rowpvLorvoVexPositionMstHstGetDerHoldingSelectRow
            End Function
            
            ''' <summary>
            ''' Returns an empty table with the same columns and constraints. The override's return
            ''' type is DataTable, so callers cast it back to the typed table to reach its typed
            ''' members.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone copies the schema and constraints but no rows. It gets the new
                ' table from CreateInstance, which is why this cast to the typed table holds.
                Dim cln As pvLorvoVexPositionMstHstGetDerHoldingSelectDataTable = CType(MyBase.Clone,pvLorvoVexPositionMstHstGetDerHoldingSelectDataTable)
                ' The copy's cached column fields start out as Nothing. InitVars rebinds them to
                ' the copy's own columns. Without this call, typed access on the clone would fail
                ' even though its columns exist.
                cln.InitVars
                ' cln holds no rows and belongs to no DataSet, even when this table does.
                ' DataTable.Copy is the member that also copies the rows.
                Return cln
            End Function
            
            ''' <summary>
            ''' Overridden so that base DataTable operations creating a new table produce this typed
            ''' table rather than a plain DataTable.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' Base routines that need a fresh table of the same kind call this. Returning a
                ' plain DataTable here would make the cast in Clone throw InvalidCastException.
                Return New pvLorvoVexPositionMstHstGetDerHoldingSelectDataTable()
            End Function
            
            ''' <summary>
            ''' Binds each cached field to the column of the same name in the current schema. A name
            ''' with no matching column yields Nothing rather than an exception, so a renamed or
            ''' dropped column only surfaces later, as a NullReferenceException wherever that field
            ''' is used. It must be rerun whenever this instance's columns are replaced, as Clone
            ''' does.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Friend Sub InitVars()
                ' Fields are bound here by column name, while the Add overload fills values by
                ' column position. Renaming a column therefore affects only this method, and
                ' reordering columns affects only the Add overload's value list. Nothing checks
                ' that the two stay consistent with the schema.
                Me.columnqMasterFlag = MyBase.Columns("qMasterFlag")
                ' Lookups here go by name, so the order of these assignments has no effect and
                ' lines can be moved freely. Order matters only in the Add overload's value list.
                Me.columnHistoryDate = MyBase.Columns("HistoryDate")
                Me.columnqMasterID = MyBase.Columns("qMasterID")
                Me.columnqProductType = MyBase.Columns("qProductType")
                Me.columnPurchaseDate = MyBase.Columns("PurchaseDate")
                Me.columnMarketValueDate = MyBase.Columns("MarketValueDate")
                Me.columnMaturityDate = MyBase.Columns("MaturityDate")
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnqStockCode = MyBase.Columns("qStockCode")
                Me.columnParcelID = MyBase.Columns("ParcelID")
                Me.columnUnitFaceValue = MyBase.Columns("UnitFaceValue")
                ' CostSC and CostFC are bound by their own strings. Swapping these two strings
                ' would point each field at the other's column without any error.
                Me.columnCostSC = MyBase.Columns("CostSC")
                Me.columnCostFC = MyBase.Columns("CostFC")
                Me.columnDevCostFC = MyBase.Columns("DevCostFC")
                Me.columnStatus = MyBase.Columns("Status")
                Me.columnBookValue = MyBase.Columns("BookValue")
                Me.columnBookValue1Int = MyBase.Columns("BookValue1Int")
                Me.columnMarketValueSC = MyBase.Columns("MarketValueSC")
                Me.columnMarketValueFC = MyBase.Columns("MarketValueFC")
                Me.columnRefMarketValueFC = MyBase.Columns("RefMarketValueFC")
                Me.columnLastMarketValue = MyBase.Columns("LastMarketValue")
                Me.columnExchgRate = MyBase.Columns("ExchgRate")
                Me.columnUnrealisedGainsStock = MyBase.Columns("UnrealisedGainsStock")
                ' Each DR and CR field is bound separately from the Decimal amount column it
                ' follows in the value list.
                Me.columnDRGainsStock = MyBase.Columns("DRGainsStock")
                Me.columnCRGainsStock = MyBase.Columns("CRGainsStock")
                Me.columnUnrealisedGainsExchg = MyBase.Columns("UnrealisedGainsExchg")
                Me.columnDRGainsExchg = MyBase.Columns("DRGainsExchg")
                Me.columnCRGainsExchg = MyBase.Columns("CRGainsExchg")
                Me.columnTIncome = MyBase.Columns("TIncome")
                Me.columnTRealisedGain = MyBase.Columns("TRealisedGain")
                Me.columnTRealisedGainFX = MyBase.Columns("TRealisedGainFX")
                Me.columnTUnrealisedGainsStock = MyBase.Columns("TUnrealisedGainsStock")
                Me.columnTUnrealisedGainsExchg = MyBase.Columns("TUnrealisedGainsExchg")
                Me.columnValGains = MyBase.Columns("ValGains")
                Me.columnCheckValReturn = MyBase.Columns("CheckValReturn")
                Me.columnRatio = MyBase.Columns("Ratio")
                Me.columnPriceCurr = MyBase.Columns("PriceCurr")
                Me.columnPurchaseYTM = MyBase.Columns("PurchaseYTM")
                Me.columnValueYTM = MyBase.Columns("ValueYTM")
                Me.columnAccruedInterest = MyBase.Columns("AccruedInterest")
                Me.columnDRAccruedInt = MyBase.Columns("DRAccruedInt")
                Me.columnCRAccruedInt = MyBase.Columns("CRAccruedInt")
                Me.columnAmortAccreation = MyBase.Columns("AmortAccreation")
                Me.columnDRAmortAccre = MyBase.Columns("DRAmortAccre")
                Me.columnCRAmortAccre = MyBase.Columns("CRAmortAccre")
                Me.columnDiminution = MyBase.Columns("Diminution")
                Me.columnDRDiminution = MyBase.Columns("DRDiminution")
                Me.columnCRDiminution = MyBase.Columns("CRDiminution")
                Me.columnqBankAccNo = MyBase.Columns("qBankAccNo")
                Me.columnqIntSector = MyBase.Columns("qIntSector")
                Me.columnqRank = MyBase.Columns("qRank")
                Me.columnBoard = MyBase.Columns("Board")
                Me.columnCloseCycle = MyBase.Columns("CloseCycle")
                Me.columnLCD = MyBase.Columns("LCD")
                Me.columnNCD = MyBase.Columns("NCD")
                ' The lookup string must name the column, underscore included. The indexer first
                ' tries an exact match and then a case-insensitive one.
                Me.columnBndCalc_c = MyBase.Columns("BndCalc_c")
                Me.columnExFaceValue = MyBase.Columns("ExFaceValue")
                Me.columnExPreAcq = MyBase.Columns("ExPreAcq")
                Me.columnExPreAcqSC = MyBase.Columns("ExPreAcqSC")
                Me.columnPreAcqSC = MyBase.Columns("PreAcqSC")
                Me.columnTestValue = MyBase.Columns("TestValue")
                Me.columnvaHedgeTagKey = MyBase.Columns("vaHedgeTagKey")
                Me.columniMultiEvtFlag = MyBase.Columns("iMultiEvtFlag")
                Me.columnfPriceMultiple = MyBase.Columns("fPriceMultiple")
                Me.columnfRefPrice = MyBase.Columns("fRefPrice")
                Me.columniDelta = MyBase.Columns("iDelta")
                Me.columnValFlag = MyBase.Columns("ValFlag")
                Me.columnDuration = MyBase.Columns("Duration")
                Me.columnMaturityProfit = MyBase.Columns("MaturityProfit")
                Me.columnqInvType = MyBase.Columns("qInvType")
                Me.columnBCC = MyBase.Columns("BCC")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
                ' Names are compared whole, so "qStockCode1" never matches the column named
                ' qStockCode, and each numbered field binds only to its own column.
                Me.columnqStockCode1 = MyBase.Columns("qStockCode1")
                Me.columnqEqtLink = MyBase.Columns("qEqtLink")
                Me.columnqBndLink = MyBase.Columns("qBndLink")
                Me.columnqCshLink = MyBase.Columns("qCshLink")
                Me.columnqDerLink = MyBase.Columns("qDerLink")
                Me.columnISINCode = MyBase.Columns("ISINCode")
                Me.columnqAssetClass = MyBase.Columns("qAssetClass")
                Me.columnComplianceAssetClass = MyBase.Columns("ComplianceAssetClass")
                Me.columnStockName = MyBase.Columns("StockName")
                Me.columnDescription = MyBase.Columns("Description")
                ' Like qStockCode1, this field binds only to the column named qProductType1, and
                ' is independent of columnqProductType.
                Me.columnqProductType1 = MyBase.Columns("qProductType1")
                Me.columnIssuedSize = MyBase.Columns("IssuedSize")
                Me.columnqIssuerCode = MyBase.Columns("qIssuerCode")
                Me.columnqKLSESector = MyBase.Columns("qKLSESector")
                Me.columnqIntSector1 = MyBase.Columns("qIntSector1")
                Me.columnqAssetAccType = MyBase.Columns("qAssetAccType")
                Me.columnStockCurrency = MyBase.Columns("StockCurrency")
                Me.columnqCountryID = MyBase.Columns("qCountryID")
                Me.columnInactive = MyBase.Columns("Inactive")
                Me.columnStockCycle = MyBase.Columns("StockCycle")
                Me.columnLowCostMV = MyBase.Columns("LowCostMV")
                Me.columnListedFlag = MyBase.Columns("ListedFlag")
                Me.columnIslamicFlag = MyBase.Columns("IslamicFlag")
                ' KeyInDate1 and KeyInBy1 bind to their own columns, separate from KeyInDate and
                ' KeyInBy above.
                Me.columnKeyInDate1 = MyBase.Columns("KeyInDate1")
                Me.columnKeyInBy1 = MyBase.Columns("KeyInBy1")
                Me.columnRebatableFlag = MyBase.Columns("RebatableFlag")
                Me.columnRebateFeeRate = MyBase.Columns("RebateFeeRate")
                Me.columnIDSource = MyBase.Columns("IDSource")
                ' qDerLink1 and qStockCode2 bind to their own columns and not to qDerLink or
                ' qStockCode.
                Me.columnqDerLink1 = MyBase.Columns("qDerLink1")
                Me.columnqStockCode2 = MyBase.Columns("qStockCode2")
                Me.columnqDerType = MyBase.Columns("qDerType")
                Me.columnqCPCode = MyBase.Columns("qCPCode")
                Me.columnExchange = MyBase.Columns("Exchange")
                Me.columnMaturityDate1 = MyBase.Columns("MaturityDate1")
                Me.columnfPriceMultiple1 = MyBase.Columns("fPriceMultiple1")
                Me.columniContractMultiple = MyBase.Columns("iContractMultiple")
                Me.columnmnSpotMthDep = MyBase.Columns("mnSpotMthDep")
                Me.columnmnBackMthDep = MyBase.Columns("mnBackMthDep")
                Me.columnmnSpreadDep = MyBase.Columns("mnSpreadDep")
                Me.columnmnClearingFee = MyBase.Columns("mnClearingFee")
                Me.columniMaxContractLimit = MyBase.Columns("iMaxContractLimit")
                Me.columnvaOptType_PutCall = MyBase.Columns("vaOptType_PutCall")
                Me.columnvaOptType_AE = MyBase.Columns("vaOptType_AE")
                Me.columnfStrikePrice = MyBase.Columns("fStrikePrice")
                Me.columnvaLinkedAsset = MyBase.Columns("vaLinkedAsset")
                Me.columnfIntRate = MyBase.Columns("fIntRate")
                ' dtLCD and dtNCD are looked up under their own names and stay independent of the
                ' LCD and NCD fields bound earlier.
                Me.columndtLCD = MyBase.Columns("dtLCD")
                Me.columndtNCD = MyBase.Columns("dtNCD")
                Me.columnqCurrencyCode = MyBase.Columns("qCurrencyCode")
                Me.columnvaFloatIndex = MyBase.Columns("vaFloatIndex")
                Me.columniFrecuency = MyBase.Columns("iFrecuency")
                Me.columnBasis = MyBase.Columns("Basis")
                Me.columnqFloatCurrency = MyBase.Columns("qFloatCurrency")
                Me.columniCalcMethod = MyBase.Columns("iCalcMethod")
                Me.columnqCurrencyPair = MyBase.Columns("qCurrencyPair")
                Me.columnAmortYTM = MyBase.Columns("AmortYTM")
                Me.columnAccruedInterestSC = MyBase.Columns("AccruedInterestSC")
                Me.columnAccIntFx = MyBase.Columns("AccIntFx")
                ' DrAccIntFx and CrAccIntFx use a different letter case from DRAccruedInt and
                ' CRAccruedInt. Each string still finds only its own column because the names
                ' differ beyond case.
                Me.columnDrAccIntFx = MyBase.Columns("DrAccIntFx")
                Me.columnCrAccIntFx = MyBase.Columns("CrAccIntFx")
                Me.columnAmortAccreationSC = MyBase.Columns("AmortAccreationSC")
                Me.columnAmortAccreFX = MyBase.Columns("AmortAccreFX")
                Me.columnDrAmortAccreFX = MyBase.Columns("DrAmortAccreFX")
                Me.columnCrAmortAccreFX = MyBase.Columns("CrAmortAccreFX")
                Me.columnECLTest = MyBase.Columns("ECLTest")
                Me.columnValMethod = MyBase.Columns("ValMethod")
                Me.columnWTHTax = MyBase.Columns("WTHTax")
                Me.columnDrWTHTax = MyBase.Columns("DrWTHTax")
                Me.columnCrWTHTax = MyBase.Columns("CrWTHTax")
                Me.columnCshMstAccruedValuation = MyBase.Columns("CshMstAccruedValuation")
                Me.columnPreAcqFC = MyBase.Columns("PreAcqFC")
                Me.columnGLPrefix = MyBase.Columns("GLPrefix")
                Me.columnqAgentCode = MyBase.Columns("qAgentCode")
                Me.columnqUTFLink = MyBase.Columns("qUTFLink")
                ' InitVars only reads Columns and changes nothing in the schema, so calling it
                ' again is harmless and simply rebinds every field.
                Me.columnValMethod1 = MyBase.Columns("ValMethod1")
            End Sub
            
        End Class
    End Class
End Namespace
