' Holds the typed table for an equity holding-select result set, with ways to add rows, clone the
' table and bind its column fields. A row can be added ready-made, or built from one argument per
' column: the method takes a fresh row from NewRow, fills it in one step through ItemArray, then
' adds it. Clone and CreateInstance cooperate with the base DataTable so that copies keep this
' typed class. InitVars must run on any new or cloned instance so that each cached column field
' points at that instance's own DataColumn. With Option Strict Off the compiler allows implicit
' narrowing and late binding, though the casts below are written out with CType.
Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic
Imports System
Imports System.Data

Namespace RS_OmgeoAdapter
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class pvLorvoVexPositionMstHstGetEqtHoldingSelectDataTable
            Inherits Global.System.Data.TypedTableBase(Of pvLorvoVexPositionMstHstGetEqtHoldingSelectRow)
            
            
            ''' <summary>
            ''' Adds a row the caller already has. It should come from this table's NewRow.
            ''' DataRowCollection.Add throws ArgumentException if the row belongs to another table
            ''' or is already in this one. Constraint or null-rule violations also surface as
            ''' exceptions here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpvLorvoVexPositionMstHstGetEqtHoldingSelectRow(ByVal row As pvLorvoVexPositionMstHstGetEqtHoldingSelectRow)
                ' The row moves from Detached to Added, and unique and foreign-key constraints are
                ' checked at this point.
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds and adds a row from one argument per column in a single call. The arguments
            ''' are positional: their order must match the table's column order, because they are
            ''' copied into ItemArray by index and not by name. Date and numeric parameters are
            ''' non-nullable value types, so this overload can't store DBNull in those columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpvLorvoVexPositionMstHstGetEqtHoldingSelectRow(ByVal qMasterFlag As Integer, ByVal HistoryDate As Date, ByVal qMasterID As String, ByVal qProductType As String, ByVal PurchaseDate As Date, ByVal MarketValueDate As Date, ByVal MaturityDate As Date, ByVal qFundCode As String, ByVal qStockCode As String, ByVal ParcelID As String, ByVal UnitFaceValue As Decimal, ByVal CostSC As Decimal, ByVal CostFC As Decimal, ByVal DevCostFC As Decimal, ByVal Status As String, ByVal BookValue As Decimal, ByVal BookValue1Int As Decimal, ByVal MarketValueSC As Decimal, ByVal MarketValueFC As Decimal, ByVal RefMarketValueFC As Decimal, ByVal LastMarketValue As Decimal, ByVal ExchgRate As Double, ByVal UnrealisedGainsStock As Decimal, ByVal DRGainsStock As String, ByVal CRGainsStock As String, ByVal UnrealisedGainsExchg As Decimal, ByVal DRGainsExchg As String, ByVal CRGainsExchg As String, ByVal TIncome As Decimal, ByVal TRealisedGain As Decimal, ByVal TRealisedGainFX As Decimal, ByVal TUnrealisedGainsStock As Decimal, ByVal TUnrealisedGainsExchg As Decimal, ByVal ValGains As Decimal, ByVal CheckValReturn As Double, ByVal Ratio As Double, ByVal PriceCurr As Double, ByVal PurchaseYTM As Double, ByVal ValueYTM As Double, ByVal AccruedInterest As Decimal, ByVal DRAccruedInt As String, ByVal CRAccruedInt As String, ByVal AmortAccreation As Decimal, ByVal DRAmortAccre As String, ByVal CRAmortAccre As String, ByVal Diminution As Decimal, ByVal DRDiminution As String, ByVal CRDiminution As String, ByVal qBankAccNo As String, ByVal qIntSector As Short, ByVal qRank As Double, ByVal Board As String, ByVal CloseCycle As Integer, ByVal LCD As Date, ByVal NCD As Date, ByVal BndCalc_c As Double, ByVal ExFaceValue As Decimal, ByVal ExPreAcq As Decimal, ByVal ExPreAcqSC As Decimal, ByVal PreAcqSC As Decimal, ByVal TestValue As Decimal, ByVal vaHedgeTagKey As String, ByVal iMultiEvtFlag As Integer, ByVal fPriceMultiple As Double, ByVal fRefPrice As Double, ByVal iDelta As Short, ByVal ValFlag As Integer, ByVal Duration As Double, ByVal MaturityProfit As Decimal, ByVal qInvType As String, ByVal BCC As String, ByVal KeyInDate As Date, ByVal KeyInBy As String, ByVal qStockCode1 As String, ByVal qEqtLink As String, ByVal qBndLink As String, ByVal qCshLink As String, ByVal qDerLink As String, ByVal ISINCode As String, ByVal qAssetClass As String, ByVal ComplianceAssetClass As String, ByVal StockName As String, ByVal Description As String, ByVal qProductType1 As String, ByVal IssuedSize As Double, ByVal qIssuerCode As String, ByVal qKLSESector As Short, ByVal qIntSector1 As Short, ByVal qAssetAccType As String, ByVal StockCurrency As String, ByVal qCountryID As String, ByVal Inactive As Short, ByVal StockCycle As Integer, ByVal LowCostMV As Integer, ByVal ListedFlag As Short, ByVal IslamicFlag As Short, ByVal KeyInDate1 As Date, ByVal KeyInBy1 As String, ByVal RebatableFlag As Boolean, ByVal RebateFeeRate As Decimal, ByVal IDSource As Integer, ByVal qEqtLink1 As String, ByVal PaidUpCapital As Double, ByVal UnitTrust As String, ByVal qStockType As String, ByVal Board1 As String, ByVal TranCall As Short, ByVal Exchange As String, ByVal OtherCode1 As String, ByVal OtherCode2 As String, ByVal ForeignStock As Short, ByVal ExercisePrice As Double, ByVal ExerciseDate As Date, ByVal ParVal As Double, ByVal MaturityDate1 As Date, ByVal EqtCustAddDesc As String) As pvLorvoVexPositionMstHstGetEqtHoldingSelectRow
                ' NewRow returns a detached row that already carries this table's columns and
                ' their default values. It is cast to the typed row class so that typed accessors
                ' can be used on it and it can be returned.
                Dim rowpvLorvoVexPositionMstHstGetEqtHoldingSelectRow As pvLorvoVexPositionMstHstGetEqtHoldingSelectRow = CType(Me.NewRow,pvLorvoVexPositionMstHstGetEqtHoldingSelectRow)
                ' The array order mirrors the parameter list, which in turn must mirror the column
                ' order. If a column is moved or a parameter reordered without the other, values
                ' land in the wrong columns. Where the types disagree, for example a Date going
                ' into a Decimal column, the conversion fails and raises an exception instead of
                ' storing the value.
                Dim columnValuesArray() As Object = New Object() {qMasterFlag, HistoryDate, qMasterID, qProductType, PurchaseDate, MarketValueDate, MaturityDate, qFundCode, qStockCode, ParcelID, UnitFaceValue, CostSC, CostFC, DevCostFC, Status, BookValue, BookValue1Int, MarketValueSC, MarketValueFC, RefMarketValueFC, LastMarketValue, ExchgRate, UnrealisedGainsStock, DRGainsStock, CRGainsStock, UnrealisedGainsExchg, DRGainsExchg, CRGainsExchg, TIncome, TRealisedGain, TRealisedGainFX, TUnrealisedGainsStock, TUnrealisedGainsExchg, ValGains, CheckValReturn, Ratio, PriceCurr, PurchaseYTM, ValueYTM, AccruedInterest, DRAccruedInt, CRAccruedInt, AmortAccreation, DRAmortAccre, CRAmortAccre, Diminution, DRDiminution, CRDiminution, qBankAccNo, qIntSector, qRank, Board, CloseCycle, LCD, NCD, BndCalc_c, ExFaceValue, ExPreAcq, ExPreAcqSC, PreAcqSC, TestValue, vaHedgeTagKey, iMultiEvtFlag, fPriceMultiple, fRefPrice, iDelta, ValFlag, Duration, MaturityProfit, qInvType, BCC, KeyInDate, KeyInBy, qStockCode1, qEqtLink, qBndLink, qCshLink, qDerLink, ISINCode, qAssetClass, ComplianceAssetClass, StockName, Description, qProductType1, IssuedSize, qIssuerCode, qKLSESector, qIntSector1, qAssetAccType, StockCurrency, qCountryID, Inactive, StockCycle, LowCostMV, ListedFlag, IslamicFlag, KeyInDate1, KeyInBy1, RebatableFlag, RebateFeeRate, IDSource, qEqtLink1, PaidUpCapital, UnitTrust, qStockType, Board1, TranCall, Exchange, OtherCode1, OtherCode2, ForeignStock, ExercisePrice, ExerciseDate, ParVal, MaturityDate1, EqtCustAddDesc}
                ' Setting ItemArray writes every column in one step. The array must not be longer
                ' than the column collection, or an ArgumentException is raised. An element left
                ' as Nothing, as a String argument may be, means no value was specified, so that
                ' column keeps its default.
                rowpvLorvoVexPositionMstHstGetEqtHoldingSelectRow.ItemArray = columnValuesArray
                ' Adding after the values are set means constraints are checked once against the
                ' complete row. If Add throws, the filled row stays detached and is not in the
                ' table.
                Me.Rows.Add(rowpvLorvoVexPositionMstHstGetEqtHoldingSelectRow)
                ' The row is returned already attached, so later edits through its typed
                ' properties change the table directly.
                Return rowpvLorvoVexPositionMstHstGetEqtHoldingSelectRow
            End Function
            
            ''' <summary>
            ''' Produces an empty copy of the table's schema. The base Clone copies columns and
            ''' constraints but not rows, and obtains the new instance through CreateInstance.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The cast holds only because CreateInstance returns this typed class. If that
                ' override returned a plain DataTable, this line would throw InvalidCastException.
                Dim cln As pvLorvoVexPositionMstHstGetEqtHoldingSelectDataTable = CType(MyBase.Clone,pvLorvoVexPositionMstHstGetEqtHoldingSelectDataTable)
                ' The clone's columns are new DataColumn objects. Without this call its cached
                ' column fields would not refer to them, and typed access on the clone would not
                ' reach its own columns.
                cln.InitVars
                ' The caller receives the clone typed as DataTable and must cast it back to use
                ' the typed members.
                Return cln
            End Function
            
            ''' <summary>
            ''' The base DataTable calls this whenever it needs a fresh instance of the same kind,
            ''' as in Clone. Returning this class is what keeps copies typed.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' Returns a new empty instance. Columns and constraints are added afterwards by
                ' the base class code that asked for it.
                Return New pvLorvoVexPositionMstHstGetEqtHoldingSelectDataTable()
            End Function
            
            ''' <summary>
            ''' Rebinds every cached column field by looking the column up by name in this
            ''' instance's Columns collection. The DataColumnCollection name indexer returns Nothing
            ''' when no such column exists. A renamed or dropped column therefore leaves its field
            ''' Nothing here, and the failure appears only later, when that field is used.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Each lookup is independent, so the order of these assignments doesn't matter.
                ' Only the names must match the column names exactly as the schema defines them.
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
                ' ExchgRate is bound like the rest. Its type is set by the schema, while the
                ' row-building overload takes a Double for it.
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
                ' From here the column set continues with account, sector and board fields, each
                ' bound the same way by exact name.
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
                ' qStockCode1 is a separate column from qStockCode, and each field binds only to
                ' the column with its own exact name. The same holds for the other names ending in
                ' 1 below.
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
                ' qProductType1 and qProductType are distinct columns. If they are merged or
                ' renamed in the schema, one of these fields becomes Nothing.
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
                ' KeyInDate1 and KeyInBy1 bind separately from KeyInDate and KeyInBy.
                Me.columnKeyInDate1 = MyBase.Columns("KeyInDate1")
                Me.columnKeyInBy1 = MyBase.Columns("KeyInBy1")
                Me.columnRebatableFlag = MyBase.Columns("RebatableFlag")
                Me.columnRebateFeeRate = MyBase.Columns("RebateFeeRate")
                Me.columnIDSource = MyBase.Columns("IDSource")
                ' qEqtLink1 is kept distinct from qEqtLink for the same reason as the other
                ' suffixed names.
                Me.columnqEqtLink1 = MyBase.Columns("qEqtLink1")
                Me.columnPaidUpCapital = MyBase.Columns("PaidUpCapital")
                Me.columnUnitTrust = MyBase.Columns("UnitTrust")
                Me.columnqStockType = MyBase.Columns("qStockType")
                ' Board1 binds separately from Board.
                Me.columnBoard1 = MyBase.Columns("Board1")
                Me.columnTranCall = MyBase.Columns("TranCall")
                Me.columnExchange = MyBase.Columns("Exchange")
                Me.columnOtherCode1 = MyBase.Columns("OtherCode1")
                Me.columnOtherCode2 = MyBase.Columns("OtherCode2")
                Me.columnForeignStock = MyBase.Columns("ForeignStock")
                Me.columnExercisePrice = MyBase.Columns("ExercisePrice")
                Me.columnExerciseDate = MyBase.Columns("ExerciseDate")
                Me.columnParVal = MyBase.Columns("ParVal")
                ' MaturityDate1 binds separately from MaturityDate, which is bound near the start
                ' of this method.
                Me.columnMaturityDate1 = MyBase.Columns("MaturityDate1")
                ' This is the last column in the row-building overload's parameter order as well.
                ' A column added to the schema needs a field bound here and a matching argument at
                ' the same position in that overload.
                Me.columnEqtCustAddDesc = MyBase.Columns("EqtCustAddDesc")
            End Sub
            
        End Class
        
    End Class
    
End Namespace
