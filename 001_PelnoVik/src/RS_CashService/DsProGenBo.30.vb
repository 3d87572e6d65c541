' Holds a typed DataTable, nested in the DsProGenBo DataSet, that keeps one cached DataColumn
' field per column and adds rows through a single wide Add method. Callers pass every column value
' in one call. AddpLorvoVexPositionMstHstSelectMstNProdDetailRow packs those values into an object
' array in column order, assigns the array as the row's ItemArray, and then attaches the row to
' Rows. The cached column fields are the state the members share: InitVars fills them by looking
' up each column by name, and Clone runs InitVars again on the copy so the copy's fields point at
' its own columns. CreateInstance makes the base Clone build this typed class rather than a plain
' DataTable, which is why the cast inside Clone succeeds.
Namespace RS_CashService
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class pLorvoVexPositionMstHstSelectMstNProdDetailDataTable
        Inherits Global.System.Data.TypedTableBase(Of pLorvoVexPositionMstHstSelectMstNProdDetailRow)
        
        ''' <summary>
        ''' Each private field in this list caches one DataColumn of this table, so code in the
        ''' class can reach a column without a name lookup. All of them are assigned together by
        ''' InitVars, and each stays Nothing, the language default for a reference field, until
        ''' InitVars runs.
        ''' </summary>
        Private columnqMasterFlag As Global.System.Data.DataColumn
        
        Private columnHistoryDate As Global.System.Data.DataColumn
        
        Private columnqMasterID As Global.System.Data.DataColumn
        
        Private columnqProductType As Global.System.Data.DataColumn
        
        Private columnPurchaseDate As Global.System.Data.DataColumn
        
        Private columnMarketValueDate As Global.System.Data.DataColumn
        
        Private columnMaturityDate As Global.System.Data.DataColumn
        
        Private columnqFundCode As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' qStockCode has a separately named counterpart, Sec_qStockCode, further down the list.
        ''' DataColumnCollection rejects duplicate column names, so columns that share a base name
        ''' must carry distinct prefixes to live in one table.
        ''' </summary>
        Private columnqStockCode As Global.System.Data.DataColumn
        
        Private columnParcelID As Global.System.Data.DataColumn
        
        Private columnUnitFaceValue As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The SC and FC suffixes come in pairs, such as CostSC/CostFC and
        ''' MarketValueSC/MarketValueFC. Each member of a pair is its own column and is filled
        ''' independently by the Add method; nothing in this class derives one from the other
        ''' through ExchgRate.
        ''' </summary>
        Private columnCostSC As Global.System.Data.DataColumn
        
        Private columnCostFC As Global.System.Data.DataColumn
        
        Private columnDevCostFC As Global.System.Data.DataColumn
        
        Private columnStatus As Global.System.Data.DataColumn
        
        Private columnBookValue As Global.System.Data.DataColumn
        
        Private columnBookValue1Int As Global.System.Data.DataColumn
        
        Private columnMarketValueSC As Global.System.Data.DataColumn
        
        Private columnMarketValueFC As Global.System.Data.DataColumn
        
        Private columnRefMarketValueFC As Global.System.Data.DataColumn
        
        Private columnLastMarketValue As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' ExchgRate is passed as Double in the Add method, whereas the money amounts are passed as
        ''' Decimal. Values arriving through it therefore carry binary floating-point rounding; for
        ''' example, 0.1 is not held exactly before it is stored.
        ''' </summary>
        Private columnExchgRate As Global.System.Data.DataColumn
        
        Private columnUnrealisedGainsStock As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' An amount column such as UnrealisedGainsStock is followed by a DR column and a CR
        ''' column, and the Add method takes those two as String, not as numbers. The same
        ''' amount/DR/CR triple repeats for the Exchg, AccruedInt, AmortAccre and Diminution groups.
        ''' </summary>
        Private columnDRGainsStock As Global.System.Data.DataColumn
        
        Private columnCRGainsStock As Global.System.Data.DataColumn
        
        Private columnUnrealisedGainsExchg As Global.System.Data.DataColumn
        
        Private columnDRGainsExchg As Global.System.Data.DataColumn
        
        Private columnCRGainsExchg As Global.System.Data.DataColumn
        
        Private columnValGains As Global.System.Data.DataColumn
        
        Private columnCheckValReturn As Global.System.Data.DataColumn
        
        Private columnRatio As Global.System.Data.DataColumn
        
        Private columnPriceCurr As Global.System.Data.DataColumn
        
        Private columnPurchaseYTM As Global.System.Data.DataColumn
        
        Private columnValueYTM As Global.System.Data.DataColumn
        
        Private columnAccruedInterest As Global.System.Data.DataColumn
        
        Private columnDRAccruedInt As Global.System.Data.DataColumn
        
        Private columnCRAccruedInt As Global.System.Data.DataColumn
        
        Private columnAmortAccreation As Global.System.Data.DataColumn
        
        Private columnDRAmortAccre As Global.System.Data.DataColumn
        
        Private columnCRAmortAccre As Global.System.Data.DataColumn
        
        Private columnDiminution As Global.System.Data.DataColumn
        
        Private columnDRDiminution As Global.System.Data.DataColumn
        
        Private columnCRDiminution As Global.System.Data.DataColumn
        
        Private columnqBankAccNo As Global.System.Data.DataColumn
        
        Private columnqIntSector As Global.System.Data.DataColumn
        
        Private columnqRank As Global.System.Data.DataColumn
        
        Private columnBoard As Global.System.Data.DataColumn
        
        Private columnCloseCycle As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' LCD and NCD are separate columns from BND_LCD and BND_NCD. Both pairs are Date
        ''' parameters of the Add method and are written independently of each other.
        ''' </summary>
        Private columnLCD As Global.System.Data.DataColumn
        
        Private columnNCD As Global.System.Data.DataColumn
        
        Private columnBndCalc_c As Global.System.Data.DataColumn
        
        Private columnExFaceValue As Global.System.Data.DataColumn
        
        Private columnExPreAcq As Global.System.Data.DataColumn
        
        Private columnExPreAcqSC As Global.System.Data.DataColumn
        
        Private columnPreAcqSC As Global.System.Data.DataColumn
        
        Private columnTestValue As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Column names keep their lowercase prefixes (va, i, f) as they stand. The lookup strings
        ''' in InitVars must match these names character for character.
        ''' </summary>
        Private columnvaHedgeTagKey As Global.System.Data.DataColumn
        
        Private columniMultiEvtFlag As Global.System.Data.DataColumn
        
        Private columnfPriceMultiple As Global.System.Data.DataColumn
        
        Private columnfRefPrice As Global.System.Data.DataColumn
        
        Private columniDelta As Global.System.Data.DataColumn
        
        Private columnKeyInDate As Global.System.Data.DataColumn
        
        Private columnKeyInBy As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' From Sec_qStockCode on, several columns repeat a base name used earlier (qStockCode,
        ''' qProductType, qIntSector, KeyInDate, KeyInBy) with a Sec_ prefix added. The prefix is
        ''' what keeps each of these names unique within the table.
        ''' </summary>
        Private columnSec_qStockCode As Global.System.Data.DataColumn
        
        Private columnqEqtLink As Global.System.Data.DataColumn
        
        Private columnqBndLink As Global.System.Data.DataColumn
        
        Private columnqCshLink As Global.System.Data.DataColumn
        
        Private columnqDerLink As Global.System.Data.DataColumn
        
        Private columnISINCode As Global.System.Data.DataColumn
        
        Private columnqAssetClass As Global.System.Data.DataColumn
        
        Private columnStockName As Global.System.Data.DataColumn
        
        Private columnDescription As Global.System.Data.DataColumn
        
        Private columnSec_qProductType As Global.System.Data.DataColumn
        
        Private columnIssuedSize As Global.System.Data.DataColumn
        
        Private columnqIssuerCode As Global.System.Data.DataColumn
        
        Private columnqKLSESector As Global.System.Data.DataColumn
        
        Private columnSec_qIntSector As Global.System.Data.DataColumn
        
        Private columnqAssetAccType As Global.System.Data.DataColumn
        
        Private columnStockCurrency As Global.System.Data.DataColumn
        
        Private columnqCountryID As Global.System.Data.DataColumn
        
        Private columnInactive As Global.System.Data.DataColumn
        
        Private columnStockCycle As Global.System.Data.DataColumn
        
        Private columnLowCostMV As Global.System.Data.DataColumn
        
        Private columnListedFlag As Global.System.Data.DataColumn
        
        Private columnIslamicFlag As Global.System.Data.DataColumn
        
        Private columnSec_KeyInDate As Global.System.Data.DataColumn
        
        Private columnSec_KeyInBy As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' DEV_MaturityDate, BND_MaturityDate and the plain MaturityDate are three distinct
        ''' columns. A value written to one of them leaves the other two unchanged.
        ''' </summary>
        Private columnDEV_qDerType As Global.System.Data.DataColumn
        
        Private columnDEV_CPCode As Global.System.Data.DataColumn
        
        Private columnDEV_Exchange As Global.System.Data.DataColumn
        
        Private columnDEV_MaturityDate As Global.System.Data.DataColumn
        
        Private columnDEV_DerTypeDescription As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' BND_qRank parallels the earlier qRank column, and the Add method passes both as Double.
        ''' </summary>
        Private columnBND_qRank As Global.System.Data.DataColumn
        
        Private columnBND_SingleIssue As Global.System.Data.DataColumn
        
        Private columnBND_Frequency As Global.System.Data.DataColumn
        
        Private columnBND_Coupon As Global.System.Data.DataColumn
        
        Private columnBND_MaturityDate As Global.System.Data.DataColumn
        
        Private columnBND_ExcelBasis As Global.System.Data.DataColumn
        
        Private columnBND_HolBasis As Global.System.Data.DataColumn
        
        Private columnBND_Spread As Global.System.Data.DataColumn
        
        Private columnBND_LCDAdj As Global.System.Data.DataColumn
        
        Private columnBND_NCDAdj As Global.System.Data.DataColumn
        
        Private columnBND_LCD As Global.System.Data.DataColumn
        
        Private columnBND_NCD As Global.System.Data.DataColumn
        
        Private columnBND_MaturityDate4NCD As Global.System.Data.DataColumn
        
        Private columnBND_qBondType As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' BND_SpecialValuation is the only Boolean parameter of the Add method. ItemArray
        ''' therefore stores a True or False here and can never store a null through this path.
        ''' </summary>
        Private columnBND_SpecialValuation As Global.System.Data.DataColumn
        
        Private columnBND_CreditScore As Global.System.Data.DataColumn
        
        Private columnBND_Term As Global.System.Data.DataColumn
        
        Private columnBND_SecuredFlag As Global.System.Data.DataColumn
        
        Private columnEQT_PaidUpCapital As Global.System.Data.DataColumn
        
        Private columnEQT_UnitTrust As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The CSH_ group closes the column list. CSH_Basis is the last value in the Add method's
        ''' array, so it must remain the last column for the positional assignment to line up.
        ''' </summary>
        Private columnCSH_qCPCode As Global.System.Data.DataColumn
        
        Private columnCSH_qCshType As Global.System.Data.DataColumn
        
        Private columnCSH_ForeignBnk As Global.System.Data.DataColumn
        
        Private columnCSH_Basis As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Builds and attaches a complete row in one call. Every column is a required parameter, in
        ''' the same order as the table's columns, because values are copied by position rather than
        ''' by name. Reordering the parameter list, the array below, or the table's columns would
        ''' put values into the wrong columns, and this would go unnoticed wherever the types still
        ''' convert. Value-type parameters cannot carry DBNull, so a Date argument left at its
        ''' default is stored as #1/1/0001# rather than as null.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddpLorvoVexPositionMstHstSelectMstNProdDetailRow( _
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
                    ByVal KeyInDate As Date,  _
                    ByVal KeyInBy As String,  _
                    ByVal Sec_qStockCode As String,  _
                    ByVal qEqtLink As String,  _
                    ByVal qBndLink As String,  _
                    ByVal qCshLink As String,  _
                    ByVal qDerLink As String,  _
                    ByVal ISINCode As String,  _
                    ByVal qAssetClass As String,  _
                    ByVal StockName As String,  _
                    ByVal Description As String,  _
                    ByVal Sec_qProductType As String,  _
                    ByVal IssuedSize As Double,  _
                    ByVal qIssuerCode As String,  _
                    ByVal qKLSESector As Short,  _
                    ByVal Sec_qIntSector As Short,  _
                    ByVal qAssetAccType As String,  _
                    ByVal StockCurrency As String,  _
                    ByVal qCountryID As String,  _
                    ByVal Inactive As Short,  _
                    ByVal StockCycle As Integer,  _
                    ByVal LowCostMV As Integer,  _
                    ByVal ListedFlag As Short,  _
                    ByVal IslamicFlag As Short,  _
                    ByVal Sec_KeyInDate As Date,  _
                    ByVal Sec_KeyInBy As String,  _
                    ByVal DEV_qDerType As String,  _
                    ByVal DEV_CPCode As String,  _
                    ByVal DEV_Exchange As String,  _
                    ByVal DEV_MaturityDate As Date,  _
                    ByVal DEV_DerTypeDescription As String,  _
                    ByVal BND_qRank As Double,  _
                    ByVal BND_SingleIssue As String,  _
                    ByVal BND_Frequency As Short,  _
                    ByVal BND_Coupon As Double,  _
                    ByVal BND_MaturityDate As Date,  _
                    ByVal BND_ExcelBasis As Short,  _
                    ByVal BND_HolBasis As Short,  _
                    ByVal BND_Spread As Double,  _
                    ByVal BND_LCDAdj As Short,  _
                    ByVal BND_NCDAdj As Short,  _
                    ByVal BND_LCD As Date,  _
                    ByVal BND_NCD As Date,  _
                    ByVal BND_MaturityDate4NCD As Date,  _
                    ByVal BND_qBondType As String,  _
                    ByVal BND_SpecialValuation As Boolean,  _
                    ByVal BND_CreditScore As Double,  _
                    ByVal BND_Term As Short,  _
                    ByVal BND_SecuredFlag As Short,  _
                    ByVal EQT_PaidUpCapital As Double,  _
                    ByVal EQT_UnitTrust As String,  _
                    ByVal CSH_qCPCode As String,  _
                    ByVal CSH_qCshType As String,  _
                    ByVal CSH_ForeignBnk As Short,  _
                    ByVal CSH_Basis As Integer) As pLorvoVexPositionMstHstSelectMstNProdDetailRow
            ' NewRow returns a detached row that already has this table's schema and default
            ' values. The CType cast succeeds only if NewRow produced the typed row class, and the
            ' cast fails at run time otherwise.
            Dim rowpLorvoVexPositionMstHstSelectMstNProdDetailRow As pLorvoVexPositionMstHstSelectMstNProdDetailRow = CType(Me.NewRow,pLorvoVexPositionMstHstSelectMstNProdDetailRow)
            ' Boxes each argument into one object array. Index 0 holds qMasterFlag and the last
            ' index holds CSH_Basis, which follows the same order as the field declarations and
            ' the InitVars lookups.
            Dim columnValuesArray() As Object = New Object() {qMasterFlag, HistoryDate, qMasterID, qProductType, PurchaseDate, MarketValueDate, MaturityDate, qFundCode, qStockCode, ParcelID, UnitFaceValue, CostSC, CostFC, DevCostFC, Status, BookValue, BookValue1Int, MarketValueSC, MarketValueFC, RefMarketValueFC, LastMarketValue, ExchgRate, UnrealisedGainsStock, DRGainsStock, CRGainsStock, UnrealisedGainsExchg, DRGainsExchg, CRGainsExchg, ValGains, CheckValReturn, Ratio, PriceCurr, PurchaseYTM, ValueYTM, AccruedInterest, DRAccruedInt, CRAccruedInt, AmortAccreation, DRAmortAccre, CRAmortAccre, Diminution, DRDiminution, CRDiminution, qBankAccNo, qIntSector, qRank, Board, CloseCycle, LCD, NCD, BndCalc_c, ExFaceValue, ExPreAcq, ExPreAcqSC, PreAcqSC, TestValue, vaHedgeTagKey, iMultiEvtFlag, fPriceMultiple, fRefPrice, iDelta, KeyInDate, KeyInBy, Sec_qStockCode, qEqtLink, qBndLink, qCshLink, qDerLink, ISINCode, qAssetClass, StockName, Description, Sec_qProductType, IssuedSize, qIssuerCode, qKLSESector, Sec_qIntSector, qAssetAccType, StockCurrency, qCountryID, Inactive, StockCycle, LowCostMV, ListedFlag, IslamicFlag, Sec_KeyInDate, Sec_KeyInBy, DEV_qDerType, DEV_CPCode, DEV_Exchange, DEV_MaturityDate, DEV_DerTypeDescription, BND_qRank, BND_SingleIssue, BND_Frequency, BND_Coupon, BND_MaturityDate, BND_ExcelBasis, BND_HolBasis, BND_Spread, BND_LCDAdj, BND_NCDAdj, BND_LCD, BND_NCD, BND_MaturityDate4NCD, BND_qBondType, BND_SpecialValuation, BND_CreditScore, BND_Term, BND_SecuredFlag, EQT_PaidUpCapital, EQT_UnitTrust, CSH_qCPCode, CSH_qCshType, CSH_ForeignBnk, CSH_Basis}
            ' Assigning ItemArray writes entry i into column i and converts each value to that
            ' column's DataType. A value that cannot convert raises an exception, and in that case
            ' the row is never added. An array with more entries than the table has columns is
            ' rejected.
            rowpLorvoVexPositionMstHstSelectMstNProdDetailRow.ItemArray = columnValuesArray
            ' The row is added only after all its values are set, so constraint checks and
            ' row-change events see the complete row. If Add throws, for example on a constraint
            ' violation, the row stays detached and nothing is returned.
            Me.Rows.Add(rowpLorvoVexPositionMstHstSelectMstNProdDetailRow)
            ' Returns the row that is now attached, so the caller can go on using it without
            ' searching Rows.
            Return rowpLorvoVexPositionMstHstSelectMstNProdDetailRow
        End Function
        
        ''' <summary>
        ''' Copies the table's structure but not its rows, and then rebinds the cached column fields
        ''' on the copy.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' MyBase.Clone obtains its new instance through the CreateInstance override below. The
            ' result is therefore already this typed class, which is why the CType cast holds.
            Dim cln As pLorvoVexPositionMstHstSelectMstNProdDetailDataTable = CType(MyBase.Clone,pLorvoVexPositionMstHstSelectMstNProdDetailDataTable)
            ' The copy's cached fields must refer to the copy's own DataColumn objects. Without
            ' this call they would not point at the copy's columns.
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Overriding CreateInstance is what lets the base Clone (and Copy) produce this typed
            ' table instead of a plain DataTable.
            Return New pLorvoVexPositionMstHstSelectMstNProdDetailDataTable()
        End Function
        
        ''' <summary>
        ''' Rebinds every cached column field by name from the base Columns collection. The string
        ''' indexer returns Nothing when no column has the given name, so a mistyped string here
        ''' fails silently and only surfaces later, when that field is used. InitVars must run after
        ''' the columns exist, and again on every copy, which is what Clone does.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            ' Each assignment stands on its own. Adding a column therefore means one new field,
            ' one line here, and one parameter plus one array slot in the Add method, placed at
            ' the matching position.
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
            ' The Sec_ lookups need the prefix exactly. Looking up "qStockCode" at this point
            ' would bind the field to the earlier column instead of the Sec_ one.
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
            Me.columnSec_KeyInDate = MyBase.Columns("Sec_KeyInDate")
            Me.columnSec_KeyInBy = MyBase.Columns("Sec_KeyInBy")
            ' The DEV_ columns follow. DEV_MaturityDate is looked up separately from MaturityDate
            ' and from BND_MaturityDate, so each field stays bound to its own column.
            Me.columnDEV_qDerType = MyBase.Columns("DEV_qDerType")
            Me.columnDEV_CPCode = MyBase.Columns("DEV_CPCode")
            Me.columnDEV_Exchange = MyBase.Columns("DEV_Exchange")
            Me.columnDEV_MaturityDate = MyBase.Columns("DEV_MaturityDate")
            Me.columnDEV_DerTypeDescription = MyBase.Columns("DEV_DerTypeDescription")
            Me.columnBND_qRank = MyBase.Columns("BND_qRank")
            Me.columnBND_SingleIssue = MyBase.Columns("BND_SingleIssue")
            Me.columnBND_Frequency = MyBase.Columns("BND_Frequency")
            Me.columnBND_Coupon = MyBase.Columns("BND_Coupon")
            Me.columnBND_MaturityDate = MyBase.Columns("BND_MaturityDate")
            Me.columnBND_ExcelBasis = MyBase.Columns("BND_ExcelBasis")
            Me.columnBND_HolBasis = MyBase.Columns("BND_HolBasis")
            Me.columnBND_Spread = MyBase.Columns("BND_Spread")
            Me.columnBND_LCDAdj = MyBase.Columns("BND_LCDAdj")
            Me.columnBND_NCDAdj = MyBase.Columns("BND_NCDAdj")
            Me.columnBND_LCD = MyBase.Columns("BND_LCD")
            Me.columnBND_NCD = MyBase.Columns("BND_NCD")
            ' BND_MaturityDate4NCD is a further date column, distinct from BND_MaturityDate, and
            ' it has its own lookup string.
            Me.columnBND_MaturityDate4NCD = MyBase.Columns("BND_MaturityDate4NCD")
            Me.columnBND_qBondType = MyBase.Columns("BND_qBondType")
            Me.columnBND_SpecialValuation = MyBase.Columns("BND_SpecialValuation")
            Me.columnBND_CreditScore = MyBase.Columns("BND_CreditScore")
            Me.columnBND_Term = MyBase.Columns("BND_Term")
            Me.columnBND_SecuredFlag = MyBase.Columns("BND_SecuredFlag")
            Me.columnEQT_PaidUpCapital = MyBase.Columns("EQT_PaidUpCapital")
            Me.columnEQT_UnitTrust = MyBase.Columns("EQT_UnitTrust")
            Me.columnCSH_qCPCode = MyBase.Columns("CSH_qCPCode")
            Me.columnCSH_qCshType = MyBase.Columns("CSH_qCshType")
            Me.columnCSH_ForeignBnk = MyBase.Columns("CSH_ForeignBnk")
            ' CSH_Basis is the last lookup, matching its last place among the fields and in the
            ' Add method's value array.
            Me.columnCSH_Basis = MyBase.Columns("CSH_Basis")
        End Sub
        
    End Class
    
End Class
End Namespace
