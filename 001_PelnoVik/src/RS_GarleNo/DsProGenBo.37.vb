' Holds rows of a holding or position result as typed rows in a DataTable nested inside a DataSet
' subclass. Callers add rows either as prebuilt typed rows or as one flat parameter list whose
' values are copied into a new row in column order. Clone and CreateInstance let the base
' DataTable produce copies of the same type. InitVars caches each DataColumn by name into a field
' of the table. It must run whenever the Columns collection has just been filled, as after a
' clone, or the cached references stay unset.
Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_GarleNo


    Partial Public Class DsProGenBo
        Inherits DataSet

        Partial Public Class pvLorvoVexPositionMstHstGetEqtHoldingSelectDataTable
            Inherits TypedTableBase(Of pvLorvoVexPositionMstHstGetEqtHoldingSelectRow)

            ''' <summary>
            ''' Adds a row the caller already built, usually via NewRow on this same table, so its
            ''' column layout matches. No values are checked here; the base collection checks them.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Public Overloads Sub AddpvLorvoVexPositionMstHstGetEqtHoldingSelectRow(ByVal row As pvLorvoVexPositionMstHstGetEqtHoldingSelectRow)
                ' Rows.Add raises ArgumentException if the row belongs to a different table or is
                ' already in a table, and raises constraint exceptions such as duplicate keys or
                ' disallowed nulls at this point.
                Me.Rows.Add(row)
            End Sub

            ''' <summary>
            ''' Builds and adds a row from one argument per column, so callers get a typed row
            ''' without setting fields one by one. Parameter order follows column order, and
            ''' reordering either side silently shifts values into the wrong columns. Example:
            ''' swapping PurchaseDate and MarketValueDate here would store each date under the
            ''' other's column with no error, because both are Date.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Public Overloads Function AddpvLorvoVexPositionMstHstGetEqtHoldingSelectRow(ByVal qMasterFlag As Integer, ByVal HistoryDate As Date, ByVal qMasterID As String, ByVal qProductType As String, ByVal PurchaseDate As Date, ByVal MarketValueDate As Date, ByVal MaturityDate As Date, ByVal qFundCode As String, ByVal qStockCode As String, ByVal ParcelID As String, ByVal UnitFaceValue As Decimal, ByVal CostSC As Decimal, ByVal CostFC As Decimal, ByVal DevCostFC As Decimal, ByVal Status As String, ByVal BookValue As Decimal, ByVal BookValue1Int As Decimal, ByVal MarketValueSC As Decimal, ByVal MarketValueFC As Decimal, ByVal RefMarketValueFC As Decimal, ByVal LastMarketValue As Decimal, ByVal ExchgRate As Double, ByVal UnrealisedGainsStock As Decimal, ByVal DRGainsStock As String, ByVal CRGainsStock As String, ByVal UnrealisedGainsExchg As Decimal, ByVal DRGainsExchg As String, ByVal CRGainsExchg As String, ByVal TIncome As Decimal, ByVal TRealisedGain As Decimal, ByVal TRealisedGainFX As Decimal, ByVal TUnrealisedGainsStock As Decimal, ByVal TUnrealisedGainsExchg As Decimal, ByVal ValGains As Decimal, ByVal CheckValReturn As Double, ByVal Ratio As Double, ByVal PriceCurr As Double, ByVal PurchaseYTM As Double, ByVal ValueYTM As Double, ByVal AccruedInterest As Decimal, ByVal DRAccruedInt As String, ByVal CRAccruedInt As String, ByVal AmortAccreation As Decimal, ByVal DRAmortAccre As String, ByVal CRAmortAccre As String, ByVal Diminution As Decimal, ByVal DRDiminution As String, ByVal CRDiminution As String, ByVal qBankAccNo As String, ByVal qIntSector As Short, ByVal qRank As Double, ByVal Board As String, ByVal CloseCycle As Integer, ByVal LCD As Date, ByVal NCD As Date, ByVal BndCalc_c As Double, ByVal ExFaceValue As Decimal, ByVal ExPreAcq As Decimal, ByVal ExPreAcqSC As Decimal, ByVal PreAcqSC As Decimal, ByVal TestValue As Decimal, ByVal vaHedgeTagKey As String, ByVal iMultiEvtFlag As Integer, ByVal fPriceMultiple As Double, ByVal fRefPrice As Double, ByVal iDelta As Short, ByVal ValFlag As Integer, ByVal Duration As Double, ByVal MaturityProfit As Decimal, ByVal qInvType As String, ByVal BCC As String, ByVal KeyInDate As Date, ByVal KeyInBy As String, ByVal qStockCode1 As String, ByVal qEqtLink As String, ByVal qBndLink As String, ByVal qCshLink As String, ByVal qDerLink As String, ByVal ISINCode As String, ByVal qAssetClass As String, ByVal ComplianceAssetClass As String, ByVal StockName As String, ByVal Description As String, ByVal qProductType1 As String, ByVal IssuedSize As Double, ByVal qIssuerCode As String, ByVal qKLSESector As Short, ByVal qIntSector1 As Short, ByVal qAssetAccType As String, ByVal StockCurrency As String, ByVal qCountryID As String, ByVal Inactive As Short, ByVal StockCycle As Integer, ByVal LowCostMV As Integer, ByVal ListedFlag As Short, ByVal IslamicFlag As Short, ByVal KeyInDate1 As Date, ByVal KeyInBy1 As String, ByVal RebatableFlag As Boolean, ByVal RebateFeeRate As Decimal, ByVal IDSource As Integer, ByVal qEqtLink1 As String, ByVal PaidUpCapital As Double, ByVal UnitTrust As String, ByVal qStockType As String, ByVal Board1 As String, ByVal TranCall As Short, ByVal Exchange As String, ByVal OtherCode1 As String, ByVal OtherCode2 As String, ByVal ForeignStock As Short, ByVal ExercisePrice As Double, ByVal ExerciseDate As Date, ByVal ParVal As Double, ByVal MaturityDate1 As Date, ByVal EqtCustAddDesc As String) As pvLorvoVexPositionMstHstGetEqtHoldingSelectRow
                ' NewRow creates a detached row with this table's schema and defaults. The cast
                ' works because a typed table of this kind creates rows of its typed row class.
                Dim row1 As pvLorvoVexPositionMstHstGetEqtHoldingSelectRow = CType(Me.NewRow, pvLorvoVexPositionMstHstGetEqtHoldingSelectRow)
                ' The array is positional: element 0 fills the first column (qMasterFlag), element
                ' 1 the second (HistoryDate), and so on. Names such as qStockCode1, KeyInDate1,
                ' Board1 and MaturityDate1 are separate columns and take separate slots. Merging
                ' any of them with their unsuffixed partner would drop a slot and misalign every
                ' later value.
                Dim columnValuesArray() As Object = New Object() {qMasterFlag, HistoryDate, qMasterID, qProductType, PurchaseDate, MarketValueDate, MaturityDate, qFundCode, qStockCode, ParcelID, UnitFaceValue, CostSC, CostFC, DevCostFC, Status, BookValue, BookValue1Int, MarketValueSC, MarketValueFC, RefMarketValueFC, LastMarketValue, ExchgRate, UnrealisedGainsStock, DRGainsStock, CRGainsStock, UnrealisedGainsExchg, DRGainsExchg, CRGainsExchg, TIncome, TRealisedGain, TRealisedGainFX, TUnrealisedGainsStock, TUnrealisedGainsExchg, ValGains, CheckValReturn, Ratio, PriceCurr, PurchaseYTM, ValueYTM, AccruedInterest, DRAccruedInt, CRAccruedInt, AmortAccreation, DRAmortAccre, CRAmortAccre, Diminution, DRDiminution, CRDiminution, qBankAccNo, qIntSector, qRank, Board, CloseCycle, LCD, NCD, BndCalc_c, ExFaceValue, ExPreAcq, ExPreAcqSC, PreAcqSC, TestValue, vaHedgeTagKey, iMultiEvtFlag, fPriceMultiple, fRefPrice, iDelta, ValFlag, Duration, MaturityProfit, qInvType, BCC, KeyInDate, KeyInBy, qStockCode1, qEqtLink, qBndLink, qCshLink, qDerLink, ISINCode, qAssetClass, ComplianceAssetClass, StockName, Description, qProductType1, IssuedSize, qIssuerCode, qKLSESector, qIntSector1, qAssetAccType, StockCurrency, qCountryID, Inactive, StockCycle, LowCostMV, ListedFlag, IslamicFlag, KeyInDate1, KeyInBy1, RebatableFlag, RebateFeeRate, IDSource, qEqtLink1, PaidUpCapital, UnitTrust, qStockType, Board1, TranCall, Exchange, OtherCode1, OtherCode2, ForeignStock, ExercisePrice, ExerciseDate, ParVal, MaturityDate1, EqtCustAddDesc}
                ' Assigning ItemArray copies every value into the row in one step. A value that
                ' cannot be converted to its column's data type raises an exception here, before
                ' the row joins the table, so a failed call leaves Rows unchanged.
                row1.ItemArray = columnValuesArray
                ' Adding after the values are set means unique or non-null constraints are checked
                ' against the filled row, not the default one NewRow produced.
                Me.Rows.Add(row1)
                ' The same instance now held in Rows is returned, so later edits to it change the
                ' table's data directly.
                Return row1
            End Function

            ''' <summary>
            ''' Returns a new table with this schema but no rows. The cached column fields must be
            ''' rebound on the copy, because the base copy knows nothing of them.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Public Overrides Function Clone() As DataTable
                ' The base Clone builds the new object through CreateInstance and then copies
                ' columns and constraints into it. This cast therefore always gets this type and
                ' never a plain DataTable.
                Dim cln As pvLorvoVexPositionMstHstGetEqtHoldingSelectDataTable = CType(MyBase.Clone, pvLorvoVexPositionMstHstGetEqtHoldingSelectDataTable)
                ' Without this call the clone's column fields would stay unset even though its
                ' Columns collection is filled. Typed accessors that read those fields would then
                ' fail on first use.
                cln.InitVars()
                ' The clone is detached from any DataSet; the caller decides where it belongs.
                Return cln
            End Function

            ''' <summary>
            ''' The base DataTable calls this whenever it needs a fresh object of the same runtime
            ''' type, as in Clone, so copies stay typed instead of falling back to DataTable.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Protected Overrides Function CreateInstance() As DataTable
                ' The parameterless constructor is used, and the caller fills the schema
                ' afterwards.
                Return New pvLorvoVexPositionMstHstGetEqtHoldingSelectDataTable()
            End Function

            ''' <summary>
            ''' Caches every column of the table into its own field by looking it up by name. It
            ''' must run after the columns exist in Columns, as Clone does after copying the schema.
            ''' A name that matches no column yields Nothing without an error, so a renamed column
            ''' only fails later, when its field is used.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
            Friend Sub InitVars()
                ' Lookup is by column name, not position. The field order here does not need to
                ' match the array order in the value-based Add overload, but the names must match
                ' the schema.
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
                ' qStockCode1 is cached apart from qStockCode, and both columns coexist in every
                ' row. Code that reads one does not see the other's value.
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
                ' KeyInDate1 and KeyInBy1 likewise stand apart from KeyInDate and KeyInBy and are
                ' filled from their own slots in the row array.
                Me.columnKeyInDate1 = MyBase.Columns("KeyInDate1")
                Me.columnKeyInBy1 = MyBase.Columns("KeyInBy1")
                Me.columnRebatableFlag = MyBase.Columns("RebatableFlag")
                Me.columnRebateFeeRate = MyBase.Columns("RebateFeeRate")
                Me.columnIDSource = MyBase.Columns("IDSource")
                Me.columnqEqtLink1 = MyBase.Columns("qEqtLink1")
                Me.columnPaidUpCapital = MyBase.Columns("PaidUpCapital")
                Me.columnUnitTrust = MyBase.Columns("UnitTrust")
                Me.columnqStockType = MyBase.Columns("qStockType")
                Me.columnBoard1 = MyBase.Columns("Board1")
                Me.columnTranCall = MyBase.Columns("TranCall")
                Me.columnExchange = MyBase.Columns("Exchange")
                Me.columnOtherCode1 = MyBase.Columns("OtherCode1")
                Me.columnOtherCode2 = MyBase.Columns("OtherCode2")
                Me.columnForeignStock = MyBase.Columns("ForeignStock")
                Me.columnExercisePrice = MyBase.Columns("ExercisePrice")
                Me.columnExerciseDate = MyBase.Columns("ExerciseDate")
                Me.columnParVal = MyBase.Columns("ParVal")
                Me.columnMaturityDate1 = MyBase.Columns("MaturityDate1")
                ' EqtCustAddDesc is the last column looked up and also the last value in the Add
                ' overload's array. A new column needs a lookup here and a matching slot there.
                Me.columnEqtCustAddDesc = MyBase.Columns("EqtCustAddDesc")
            End Sub

        End Class

    End Class

End Namespace
