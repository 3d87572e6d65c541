' Holds part of a typed ADO.NET table that stores one flat row per position, combining position
' figures with security, derivative, bond, equity and cash detail columns. Rows are added in one
' call: a detached row is created, filled by position through ItemArray, then attached to Rows.
' Clone and CreateInstance work together so that copies come back as this typed table rather than
' a plain DataTable. InitVars then rebinds the cached column fields by name. It must run whenever
' the table's columns are new objects, or the cached fields will not refer to this table's
' columns.
Namespace RS_MatchingEngine
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class pLorvoVexPositionMstHstSelectMstNProdDetailDataTable
        Inherits Global.System.Data.TypedTableBase(Of pLorvoVexPositionMstHstSelectMstNProdDetailRow)
        
        ''' <summary>
        ''' Builds and attaches a row in one step from a positional argument list. Every Date,
        ''' Decimal, Double, Integer, Short and Boolean parameter is a non-nullable value type, so
        ''' this overload cannot store DBNull in those columns. Callers needing nulls must create
        ''' the row another way and set the fields themselves.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddpLorvoVexPositionMstHstSelectMstNProdDetailRow(ByVal qMasterFlag As Integer, ByVal HistoryDate As Date, ByVal qMasterID As String, ByVal qProductType As String, ByVal PurchaseDate As Date, ByVal MarketValueDate As Date, ByVal MaturityDate As Date, ByVal qFundCode As String, ByVal qStockCode As String, ByVal ParcelID As String, ByVal UnitFaceValue As Decimal, ByVal CostSC As Decimal, ByVal CostFC As Decimal, ByVal DevCostFC As Decimal, ByVal Status As String, ByVal BookValue As Decimal, ByVal BookValue1Int As Decimal, ByVal MarketValueSC As Decimal, ByVal MarketValueFC As Decimal, ByVal RefMarketValueFC As Decimal, ByVal LastMarketValue As Decimal, ByVal ExchgRate As Double, ByVal UnrealisedGainsStock As Decimal, ByVal DRGainsStock As String, ByVal CRGainsStock As String, ByVal UnrealisedGainsExchg As Decimal, ByVal DRGainsExchg As String, ByVal CRGainsExchg As String, ByVal ValGains As Decimal, ByVal CheckValReturn As Double, ByVal Ratio As Double, ByVal PriceCurr As Double, ByVal PurchaseYTM As Double, ByVal ValueYTM As Double, ByVal AccruedInterest As Decimal, ByVal DRAccruedInt As String, ByVal CRAccruedInt As String, ByVal AmortAccreation As Decimal, ByVal DRAmortAccre As String, ByVal CRAmortAccre As String, ByVal Diminution As Decimal, ByVal DRDiminution As String, ByVal CRDiminution As String, ByVal qBankAccNo As String, ByVal qIntSector As Short, ByVal qRank As Double, ByVal Board As String, ByVal CloseCycle As Integer, ByVal LCD As Date, ByVal NCD As Date, ByVal BndCalc_c As Double, ByVal ExFaceValue As Decimal, ByVal ExPreAcq As Decimal, ByVal ExPreAcqSC As Decimal, ByVal PreAcqSC As Decimal, ByVal TestValue As Decimal, ByVal vaHedgeTagKey As String, ByVal iMultiEvtFlag As Integer, ByVal fPriceMultiple As Double, ByVal fRefPrice As Double, ByVal iDelta As Short, ByVal KeyInDate As Date, ByVal KeyInBy As String, ByVal Sec_qStockCode As String, ByVal qEqtLink As String, ByVal qBndLink As String, ByVal qCshLink As String, ByVal qDerLink As String, ByVal ISINCode As String, ByVal qAssetClass As String, ByVal StockName As String, ByVal Description As String, ByVal Sec_qProductType As String, ByVal IssuedSize As Double, ByVal qIssuerCode As String, ByVal qKLSESector As Short, ByVal Sec_qIntSector As Short, ByVal qAssetAccType As String, ByVal StockCurrency As String, ByVal qCountryID As String, ByVal Inactive As Short, ByVal StockCycle As Integer, ByVal LowCostMV As Integer, ByVal ListedFlag As Short, ByVal IslamicFlag As Short, ByVal Sec_KeyInDate As Date, ByVal Sec_KeyInBy As String, ByVal DEV_qDerType As String, ByVal DEV_CPCode As String, ByVal DEV_Exchange As String, ByVal DEV_MaturityDate As Date, ByVal DEV_DerTypeDescription As String, ByVal BND_qRank As Double, ByVal BND_SingleIssue As String, ByVal BND_Frequency As Short, ByVal BND_Coupon As Double, ByVal BND_MaturityDate As Date, ByVal BND_ExcelBasis As Short, ByVal BND_HolBasis As Short, ByVal BND_Spread As Double, ByVal BND_LCDAdj As Short, ByVal BND_NCDAdj As Short, ByVal BND_LCD As Date, ByVal BND_NCD As Date, ByVal BND_MaturityDate4NCD As Date, ByVal BND_qBondType As String, ByVal BND_SpecialValuation As Boolean, ByVal BND_CreditScore As Double, ByVal BND_Term As Short, ByVal BND_SecuredFlag As Short, ByVal EQT_PaidUpCapital As Double, ByVal EQT_UnitTrust As String, ByVal CSH_qCPCode As String, ByVal CSH_qCshType As String, ByVal CSH_ForeignBnk As Short, ByVal CSH_Basis As Integer) As pLorvoVexPositionMstHstSelectMstNProdDetailRow
            ' NewRow returns a row that already uses this table's schema and column defaults. The
            ' row stays detached, so nothing is visible in Rows until the Add call below succeeds.
            Dim rowpLorvoVexPositionMstHstSelectMstNProdDetailRow As pLorvoVexPositionMstHstSelectMstNProdDetailRow = CType(Me.NewRow,pLorvoVexPositionMstHstSelectMstNProdDetailRow)
            ' ItemArray assigns values by position and not by name, so this array's order must
            ' follow the table's column order exactly. For example, ExchgRate is the 22nd element,
            ' so it lands in whatever column sits at index 21. Reordering parameters or columns
            ' silently shifts values into the wrong columns, or fails when a value cannot be
            ' converted to that column's type. An array longer than the column count makes the
            ' ItemArray assignment throw.
            Dim columnValuesArray() As Object = New Object() {qMasterFlag, HistoryDate, qMasterID, qProductType, PurchaseDate, MarketValueDate, MaturityDate, qFundCode, qStockCode, ParcelID, UnitFaceValue, CostSC, CostFC, DevCostFC, Status, BookValue, BookValue1Int, MarketValueSC, MarketValueFC, RefMarketValueFC, LastMarketValue, ExchgRate, UnrealisedGainsStock, DRGainsStock, CRGainsStock, UnrealisedGainsExchg, DRGainsExchg, CRGainsExchg, ValGains, CheckValReturn, Ratio, PriceCurr, PurchaseYTM, ValueYTM, AccruedInterest, DRAccruedInt, CRAccruedInt, AmortAccreation, DRAmortAccre, CRAmortAccre, Diminution, DRDiminution, CRDiminution, qBankAccNo, qIntSector, qRank, Board, CloseCycle, LCD, NCD, BndCalc_c, ExFaceValue, ExPreAcq, ExPreAcqSC, PreAcqSC, TestValue, vaHedgeTagKey, iMultiEvtFlag, fPriceMultiple, fRefPrice, iDelta, KeyInDate, KeyInBy, Sec_qStockCode, qEqtLink, qBndLink, qCshLink, qDerLink, ISINCode, qAssetClass, StockName, Description, Sec_qProductType, IssuedSize, qIssuerCode, qKLSESector, Sec_qIntSector, qAssetAccType, StockCurrency, qCountryID, Inactive, StockCycle, LowCostMV, ListedFlag, IslamicFlag, Sec_KeyInDate, Sec_KeyInBy, DEV_qDerType, DEV_CPCode, DEV_Exchange, DEV_MaturityDate, DEV_DerTypeDescription, BND_qRank, BND_SingleIssue, BND_Frequency, BND_Coupon, BND_MaturityDate, BND_ExcelBasis, BND_HolBasis, BND_Spread, BND_LCDAdj, BND_NCDAdj, BND_LCD, BND_NCD, BND_MaturityDate4NCD, BND_qBondType, BND_SpecialValuation, BND_CreditScore, BND_Term, BND_SecuredFlag, EQT_PaidUpCapital, EQT_UnitTrust, CSH_qCPCode, CSH_qCshType, CSH_ForeignBnk, CSH_Basis}
            ' Values are converted and checked against each column's type here, before the row
            ' joins the table. A failure at this point leaves the table unchanged, because the row
            ' is still detached.
            rowpLorvoVexPositionMstHstSelectMstNProdDetailRow.ItemArray = columnValuesArray
            ' Attaching is the step where the table's constraints are enforced, so a duplicate key
            ' or a disallowed null throws here and the row is not added.
            Me.Rows.Add(rowpLorvoVexPositionMstHstSelectMstNProdDetailRow)
            ' Returns the same row object, now attached, so callers can read or change further
            ' fields on it directly.
            Return rowpLorvoVexPositionMstHstSelectMstNProdDetailRow
        End Function
        
        ''' <summary>
        ''' Copies the table's structure but not its rows. The result comes back typed as DataTable,
        ''' and callers cast it to this type.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone builds the new table through CreateInstance, which is why this cast
            ' to the typed table succeeds. The copy has its own new column objects.
            Dim cln As pLorvoVexPositionMstHstSelectMstNProdDetailDataTable = CType(MyBase.Clone,pLorvoVexPositionMstHstSelectMstNProdDetailDataTable)
            ' Without this call, the clone's cached column fields would not refer to its own
            ' columns. Typed access on the clone would then fail or touch the wrong table.
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Supplies the concrete type used when the base class makes copies, so Clone and similar
        ''' base operations produce this typed table instead of a plain DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Returns a new empty table of the same type. Any schema setup comes from its
            ' constructor, and rows are never carried over.
            Return New pLorvoVexPositionMstHstSelectMstNProdDetailDataTable()
        End Function
        
        ''' <summary>
        ''' Caches each column object in a field by looking it up by name in the current Columns
        ''' collection. A name that is not present yields Nothing. That fails only later, when the
        ''' matching typed accessor is used, and not here. This must run again after any operation
        ''' that creates new column objects, as Clone does above.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Each string must equal an existing ColumnName. Renaming a column in the schema
            ' without changing the string here leaves its field as Nothing.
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
            ' LCD and NCD here are separate columns from BND_LCD and BND_NCD further down. Each
            ' lookup binds only the exact name given.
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
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            ' The Sec_ prefixed names sit alongside unprefixed columns with the same base name,
            ' such as qStockCode and Sec_qStockCode. Column names must be unique within one table,
            ' so both columns exist and each is bound separately.
            Me.columnSec_qStockCode = MyBase.Columns("Sec_qStockCode")
            Me.columnqEqtLink = MyBase.Columns("qEqtLink")
            Me.columnqBndLink = MyBase.Columns("qBndLink")
            Me.columnqCshLink = MyBase.Columns("qCshLink")
            Me.columnqDerLink = MyBase.Columns("qDerLink")
            Me.columnISINCode = MyBase.Columns("ISINCode")
            Me.columnqAssetClass = MyBase.Columns("qAssetClass")
            Me.columnStockName = MyBase.Columns("StockName")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnSec_qProductType = MyBase.Columns("Sec_qProductType")
            Me.columnIssuedSize = MyBase.Columns("IssuedSize")
            Me.columnqIssuerCode = MyBase.Columns("qIssuerCode")
            Me.columnqKLSESector = MyBase.Columns("qKLSESector")
            Me.columnSec_qIntSector = MyBase.Columns("Sec_qIntSector")
            Me.columnqAssetAccType = MyBase.Columns("qAssetAccType")
            Me.columnStockCurrency = MyBase.Columns("StockCurrency")
            Me.columnqCountryID = MyBase.Columns("qCountryID")
            Me.columnInactive = MyBase.Columns("Inactive")
            Me.columnStockCycle = MyBase.Columns("StockCycle")
            Me.columnLowCostMV = MyBase.Columns("LowCostMV")
            Me.columnListedFlag = MyBase.Columns("ListedFlag")
            Me.columnIslamicFlag = MyBase.Columns("IslamicFlag")
            ' The second key-in pair is distinct from KeyInDate and KeyInBy above. Swapping these
            ' strings would cross the two pairs without any error.
            Me.columnSec_KeyInDate = MyBase.Columns("Sec_KeyInDate")
            Me.columnSec_KeyInBy = MyBase.Columns("Sec_KeyInBy")
            ' From here the lookups follow prefixed groups: DEV_, BND_, EQT_ and CSH_. The AddRow
            ' argument list and its value array use the same grouping.
            Me.columnDEV_qDerType = MyBase.Columns("DEV_qDerType")
            Me.columnDEV_CPCode = MyBase.Columns("DEV_CPCode")
            Me.columnDEV_Exchange = MyBase.Columns("DEV_Exchange")
            Me.columnDEV_MaturityDate = MyBase.Columns("DEV_MaturityDate")
            Me.columnDEV_DerTypeDescription = MyBase.Columns("DEV_DerTypeDescription")
            Me.columnBND_qRank = MyBase.Columns("BND_qRank")
            Me.columnBND_SingleIssue = MyBase.Columns("BND_SingleIssue")
            Me.columnBND_Frequency = MyBase.Columns("BND_Frequency")
            Me.columnBND_Coupon = MyBase.Columns("BND_Coupon")
            ' BND_MaturityDate is separate from MaturityDate and DEV_MaturityDate, so the table
            ' holds three maturity date columns that are bound independently.
            Me.columnBND_MaturityDate = MyBase.Columns("BND_MaturityDate")
            Me.columnBND_ExcelBasis = MyBase.Columns("BND_ExcelBasis")
            Me.columnBND_HolBasis = MyBase.Columns("BND_HolBasis")
            Me.columnBND_Spread = MyBase.Columns("BND_Spread")
            Me.columnBND_LCDAdj = MyBase.Columns("BND_LCDAdj")
            Me.columnBND_NCDAdj = MyBase.Columns("BND_NCDAdj")
            Me.columnBND_LCD = MyBase.Columns("BND_LCD")
            Me.columnBND_NCD = MyBase.Columns("BND_NCD")
            Me.columnBND_MaturityDate4NCD = MyBase.Columns("BND_MaturityDate4NCD")
            Me.columnBND_qBondType = MyBase.Columns("BND_qBondType")
            ' BND_SpecialValuation is the only Boolean parameter in AddRow. Its column must accept
            ' a Boolean, or the ItemArray assignment fails for every added row.
            Me.columnBND_SpecialValuation = MyBase.Columns("BND_SpecialValuation")
            Me.columnBND_CreditScore = MyBase.Columns("BND_CreditScore")
            Me.columnBND_Term = MyBase.Columns("BND_Term")
            Me.columnBND_SecuredFlag = MyBase.Columns("BND_SecuredFlag")
            ' Only two EQT_ columns are bound, against many more BND_ columns. The count of
            ' lookups here must stay equal to the columns the table actually defines for the typed
            ' fields to be complete.
            Me.columnEQT_PaidUpCapital = MyBase.Columns("EQT_PaidUpCapital")
            Me.columnEQT_UnitTrust = MyBase.Columns("EQT_UnitTrust")
            Me.columnCSH_qCPCode = MyBase.Columns("CSH_qCPCode")
            Me.columnCSH_qCshType = MyBase.Columns("CSH_qCshType")
            Me.columnCSH_ForeignBnk = MyBase.Columns("CSH_ForeignBnk")
            ' This is the last lookup. After this line every cached column field has been
            ' assigned, holding either a column or Nothing for a missing name.
            Me.columnCSH_Basis = MyBase.Columns("CSH_Basis")
        End Sub
        
    End Class
    
End Class
End Namespace
