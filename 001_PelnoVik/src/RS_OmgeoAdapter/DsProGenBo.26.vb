' Adds rows to a typed table of position and holding data and keeps its typed column references in
' step when the table is copied. Rows come in two ways: as a finished row object, or as a long
' list of typed values that is packed into an array and laid onto a new row by position. Clone and
' CreateInstance let the base DataTable copying produce this typed class. InitVars then binds each
' column field by name. Any copy of the table must have InitVars run on it before code reads those
' column fields, because copying the schema does not set them.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Namespace RS_OmgeoAdapter
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class pvLorvoVexPositionMstHstGetDerHoldingSelectDataTable
            Inherits TypedTableBase(Of pvLorvoVexPositionMstHstGetDerHoldingSelectRow)
            
            
            
            ''' <summary>
            ''' Adds a row object the caller already built, usually with this table's NewRow and
            ''' then filled through its typed properties. DataRowCollection.Add throws if the row
            ''' already belongs to another table or is already in this one, so a row cannot be
            ''' shared between tables. Use this overload when only some columns need values. The
            ''' other overload makes the caller give a value for every column.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpvLorvoVexPositionMstHstGetDerHoldingSelectRow(ByVal row As pvLorvoVexPositionMstHstGetDerHoldingSelectRow)
                ' Adding the row is what makes it part of the table. Any constraints on the table
                ' are checked here, and the table raises its row-changed events here as well.
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds, fills and adds a row in one call, then returns it so the caller can set more
            ''' fields or keep a reference. The parameters follow the table's column order exactly,
            ''' since the values are applied by position and not by name. Date, Decimal, Double,
            ''' Integer, Short and Boolean parameters cannot carry DBNull, so this overload cannot
            ''' leave those columns null. A caller who needs nulls there should use the row-object
            ''' overload and set null through the row instead.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpvLorvoVexPositionMstHstGetDerHoldingSelectRow(ByVal qMasterFlag As Integer, ByVal HistoryDate As Date, ByVal qMasterID As String, ByVal qProductType As String, ByVal PurchaseDate As Date, ByVal MarketValueDate As Date, ByVal MaturityDate As Date, ByVal qFundCode As String, ByVal qStockCode As String, ByVal ParcelID As String, ByVal UnitFaceValue As Decimal, ByVal CostSC As Decimal, ByVal CostFC As Decimal, ByVal DevCostFC As Decimal, ByVal Status As String, ByVal BookValue As Decimal, ByVal BookValue1Int As Decimal, ByVal MarketValueSC As Decimal, ByVal MarketValueFC As Decimal, ByVal RefMarketValueFC As Decimal, ByVal LastMarketValue As Decimal, ByVal ExchgRate As Double, ByVal UnrealisedGainsStock As Decimal, ByVal DRGainsStock As String, ByVal CRGainsStock As String, ByVal UnrealisedGainsExchg As Decimal, ByVal DRGainsExchg As String, ByVal CRGainsExchg As String, ByVal TIncome As Decimal, ByVal TRealisedGain As Decimal, ByVal TRealisedGainFX As Decimal, ByVal TUnrealisedGainsStock As Decimal, ByVal TUnrealisedGainsExchg As Decimal, ByVal ValGains As Decimal, ByVal CheckValReturn As Double, ByVal Ratio As Double, ByVal PriceCurr As Double, ByVal PurchaseYTM As Double, ByVal ValueYTM As Double, ByVal AccruedInterest As Decimal, ByVal DRAccruedInt As String, ByVal CRAccruedInt As String, ByVal AmortAccreation As Decimal, ByVal DRAmortAccre As String, ByVal CRAmortAccre As String, ByVal Diminution As Decimal, ByVal DRDiminution As String, ByVal CRDiminution As String, ByVal qBankAccNo As String, ByVal qIntSector As Short, ByVal qRank As Double, ByVal Board As String, ByVal CloseCycle As Integer, ByVal LCD As Date, ByVal NCD As Date, ByVal BndCalc_c As Double, ByVal ExFaceValue As Decimal, ByVal ExPreAcq As Decimal, ByVal ExPreAcqSC As Decimal, ByVal PreAcqSC As Decimal, ByVal TestValue As Decimal, ByVal vaHedgeTagKey As String, ByVal iMultiEvtFlag As Integer, ByVal fPriceMultiple As Double, ByVal fRefPrice As Double, ByVal iDelta As Short, ByVal ValFlag As Integer, ByVal Duration As Double, ByVal MaturityProfit As Decimal, ByVal qInvType As String, ByVal BCC As String, ByVal KeyInDate As Date, ByVal KeyInBy As String, ByVal qStockCode1 As String, ByVal qEqtLink As String, ByVal qBndLink As String, ByVal qCshLink As String, ByVal qDerLink As String, ByVal ISINCode As String, ByVal qAssetClass As String, ByVal ComplianceAssetClass As String, ByVal StockName As String, ByVal Description As String, ByVal qProductType1 As String, ByVal IssuedSize As Double, ByVal qIssuerCode As String, ByVal qKLSESector As Short, ByVal qIntSector1 As Short, ByVal qAssetAccType As String, ByVal StockCurrency As String, ByVal qCountryID As String, ByVal Inactive As Short, ByVal StockCycle As Integer, ByVal LowCostMV As Integer, ByVal ListedFlag As Short, ByVal IslamicFlag As Short, ByVal KeyInDate1 As Date, ByVal KeyInBy1 As String, ByVal RebatableFlag As Boolean, ByVal RebateFeeRate As Decimal, ByVal IDSource As Integer, ByVal qDerLink1 As String, ByVal qStockCode2 As String, ByVal qDerType As String, ByVal qCPCode As String, ByVal Exchange As String, ByVal MaturityDate1 As Date, ByVal fPriceMultiple1 As Double, ByVal iContractMultiple As Integer, ByVal mnSpotMthDep As Decimal, ByVal mnBackMthDep As Decimal, ByVal mnSpreadDep As Decimal, ByVal mnClearingFee As Decimal, ByVal iMaxContractLimit As Integer, ByVal vaOptType_PutCall As String, ByVal vaOptType_AE As String, ByVal fStrikePrice As Double, ByVal vaLinkedAsset As String, ByVal fIntRate As Double, ByVal dtLCD As Date, ByVal dtNCD As Date, ByVal qCurrencyCode As String, ByVal vaFloatIndex As String, ByVal iFrecuency As Integer, ByVal Basis As Integer, ByVal qFloatCurrency As String, ByVal iCalcMethod As Short, ByVal qCurrencyPair As String, ByVal AmortYTM As Double, ByVal AccruedInterestSC As Decimal, ByVal AccIntFx As Decimal, ByVal DrAccIntFx As String, ByVal CrAccIntFx As String, ByVal AmortAccreationSC As Decimal, ByVal AmortAccreFX As Decimal, ByVal DrAmortAccreFX As String, ByVal CrAmortAccreFX As String, ByVal ECLTest As Integer, ByVal ValMethod As String, ByVal WTHTax As Decimal, ByVal DrWTHTax As String, ByVal CrWTHTax As String, ByVal CshMstAccruedValuation As Integer, ByVal PreAcqFC As Decimal, ByVal GLPrefix As String, ByVal qAgentCode As String, ByVal qUTFLink As String, ByVal ValMethod1 As String) As pvLorvoVexPositionMstHstGetDerHoldingSelectRow
                ' NewRow gives a detached row that already has this table's columns and their
                ' default values. The cast to the typed row depends on this table producing that
                ' row type, and it fails at run time if it does not.
                Dim rowpvLorvoVexPositionMstHstGetDerHoldingSelectRow As pvLorvoVexPositionMstHstGetDerHoldingSelectRow = CType(Me.NewRow,pvLorvoVexPositionMstHstGetDerHoldingSelectRow)
                ' The order of this array is the contract with the column collection. Entry 0 goes
                ' to the first column, entry 1 to the second, and so on. Repeated names with a
                ' digit suffix, such as qStockCode, qStockCode1 and qStockCode2, or KeyInDate and
                ' KeyInDate1, are separate columns in separate places. Moving, adding or removing
                ' one here without the matching change to the table's columns would put values
                ' into the wrong fields. The mistake might not raise an error if the types still
                ' convert.
                Dim columnValuesArray() As Object = New Object() {qMasterFlag, HistoryDate, qMasterID, qProductType, PurchaseDate, MarketValueDate, MaturityDate, qFundCode, qStockCode, ParcelID, UnitFaceValue, CostSC, CostFC, DevCostFC, Status, BookValue, BookValue1Int, MarketValueSC, MarketValueFC, RefMarketValueFC, LastMarketValue, ExchgRate, UnrealisedGainsStock, DRGainsStock, CRGainsStock, UnrealisedGainsExchg, DRGainsExchg, CRGainsExchg, TIncome, TRealisedGain, TRealisedGainFX, TUnrealisedGainsStock, TUnrealisedGainsExchg, ValGains, CheckValReturn, Ratio, PriceCurr, PurchaseYTM, ValueYTM, AccruedInterest, DRAccruedInt, CRAccruedInt, AmortAccreation, DRAmortAccre, CRAmortAccre, Diminution, DRDiminution, CRDiminution, qBankAccNo, qIntSector, qRank, Board, CloseCycle, LCD, NCD, BndCalc_c, ExFaceValue, ExPreAcq, ExPreAcqSC, PreAcqSC, TestValue, vaHedgeTagKey, iMultiEvtFlag, fPriceMultiple, fRefPrice, iDelta, ValFlag, Duration, MaturityProfit, qInvType, BCC, KeyInDate, KeyInBy, qStockCode1, qEqtLink, qBndLink, qCshLink, qDerLink, ISINCode, qAssetClass, ComplianceAssetClass, StockName, Description, qProductType1, IssuedSize, qIssuerCode, qKLSESector, qIntSector1, qAssetAccType, StockCurrency, qCountryID, Inactive, StockCycle, LowCostMV, ListedFlag, IslamicFlag, KeyInDate1, KeyInBy1, RebatableFlag, RebateFeeRate, IDSource, qDerLink1, qStockCode2, qDerType, qCPCode, Exchange, MaturityDate1, fPriceMultiple1, iContractMultiple, mnSpotMthDep, mnBackMthDep, mnSpreadDep, mnClearingFee, iMaxContractLimit, vaOptType_PutCall, vaOptType_AE, fStrikePrice, vaLinkedAsset, fIntRate, dtLCD, dtNCD, qCurrencyCode, vaFloatIndex, iFrecuency, Basis, qFloatCurrency, iCalcMethod, qCurrencyPair, AmortYTM, AccruedInterestSC, AccIntFx, DrAccIntFx, CrAccIntFx, AmortAccreationSC, AmortAccreFX, DrAmortAccreFX, CrAmortAccreFX, ECLTest, ValMethod, WTHTax, DrWTHTax, CrWTHTax, CshMstAccruedValuation, PreAcqFC, GLPrefix, qAgentCode, qUTFLink, ValMethod1}
                ' Setting ItemArray converts each value to the type of its column and throws
                ' ArgumentException if a value cannot be converted or if there are more values
                ' than columns. A Nothing entry, for example a String parameter passed as Nothing,
                ' is treated as "no value given", so that column keeps its default instead of
                ' being set.
                rowpvLorvoVexPositionMstHstGetDerHoldingSelectRow.ItemArray = columnValuesArray
                ' The row is added only after every value is set. A conversion failure on the line
                ' above therefore leaves the table unchanged and no half-filled row behind.
                Me.Rows.Add(rowpvLorvoVexPositionMstHstGetDerHoldingSelectRow)
                ' The returned row is the same object now held in Rows, so later changes to it are
                ' changes to the table's data.
                Return rowpvLorvoVexPositionMstHstGetDerHoldingSelectRow
            End Function
            
            ''' <summary>
            ''' Overrides Clone so the copy comes back as this typed table with working column
            ''' fields, not as a plain DataTable.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone copies the schema, meaning columns and constraints but no rows.
                ' It makes the new object through CreateInstance, which is why the cast to this
                ' class succeeds. The clone's column fields are still unset at this point.
                Dim cln As pvLorvoVexPositionMstHstGetDerHoldingSelectDataTable = CType(MyBase.Clone,pvLorvoVexPositionMstHstGetDerHoldingSelectDataTable)
                ' Without this call the clone's typed column fields would stay Nothing. Any typed
                ' row property or column accessor on the copy would then fail, even though the
                ' columns exist in its Columns collection.
                cln.InitVars
                ' The caller gets an empty table with the same structure. It must be filled
                ' separately, for example through either Add overload above.
                Return cln
            End Function
            
            ''' <summary>
            ''' DataTable calls this whenever it needs a fresh table of the same kind, for example
            ''' during Clone. Returning the typed class here keeps copies typed.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' Returns a new, separate table. Nothing from the current instance, neither rows
                ' nor column references, is carried over here, and Clone sets the columns
                ' afterwards.
                Return New pvLorvoVexPositionMstHstGetDerHoldingSelectDataTable()
            End Function
            
            ''' <summary>
            ''' Rebinds every column field to the column of the same name in this table's Columns
            ''' collection. It must run after the columns exist, as Clone does after copying the
            ''' schema. The indexer returns Nothing for a name it cannot find, so a column that was
            ''' renamed or dropped in the schema leaves its field Nothing without an error. The
            ''' failure then shows up later, wherever that field is used.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Each lookup goes by name, not position. Binding does not depend on column order,
                ' unlike the positional array in the Add overload above.
                Me.columnqMasterFlag = MyBase.Columns("qMasterFlag")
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
                ' LCD and NCD here are separate columns from dtLCD and dtNCD further down. Each
                ' pair of names must point at its own column.
                Me.columnLCD = MyBase.Columns("LCD")
                Me.columnNCD = MyBase.Columns("NCD")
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
                ' qStockCode1 is a separate column from qStockCode above and qStockCode2 below. A
                ' field bound to the wrong one of these would read another column's data without
                ' raising any error.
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
                ' KeyInDate1 and KeyInBy1 are separate columns from KeyInDate and KeyInBy. Each
                ' name here must match its column exactly for the binding to succeed.
                Me.columnKeyInDate1 = MyBase.Columns("KeyInDate1")
                Me.columnKeyInBy1 = MyBase.Columns("KeyInBy1")
                Me.columnRebatableFlag = MyBase.Columns("RebatableFlag")
                Me.columnRebateFeeRate = MyBase.Columns("RebateFeeRate")
                Me.columnIDSource = MyBase.Columns("IDSource")
                Me.columnqDerLink1 = MyBase.Columns("qDerLink1")
                Me.columnqStockCode2 = MyBase.Columns("qStockCode2")
                Me.columnqDerType = MyBase.Columns("qDerType")
                Me.columnqCPCode = MyBase.Columns("qCPCode")
                Me.columnExchange = MyBase.Columns("Exchange")
                ' MaturityDate1 and fPriceMultiple1 are separate columns from MaturityDate and
                ' fPriceMultiple, and each keeps its own field.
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
                Me.columndtLCD = MyBase.Columns("dtLCD")
                Me.columndtNCD = MyBase.Columns("dtNCD")
                Me.columnqCurrencyCode = MyBase.Columns("qCurrencyCode")
                Me.columnvaFloatIndex = MyBase.Columns("vaFloatIndex")
                ' The column name is spelled iFrecuency. The lookup string must match that
                ' spelling, or this field is left Nothing.
                Me.columniFrecuency = MyBase.Columns("iFrecuency")
                Me.columnBasis = MyBase.Columns("Basis")
                Me.columnqFloatCurrency = MyBase.Columns("qFloatCurrency")
                Me.columniCalcMethod = MyBase.Columns("iCalcMethod")
                Me.columnqCurrencyPair = MyBase.Columns("qCurrencyPair")
                Me.columnAmortYTM = MyBase.Columns("AmortYTM")
                Me.columnAccruedInterestSC = MyBase.Columns("AccruedInterestSC")
                Me.columnAccIntFx = MyBase.Columns("AccIntFx")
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
                ' ValMethod1 is the last column bound, matching the last value in the Add
                ' overload's array. A column added to the schema needs a field binding here, as
                ' well as a place in that array.
                Me.columnValMethod1 = MyBase.Columns("ValMethod1")
            End Sub
            
        End Class
        
    End Class
    
End Namespace
