' Holds a typed table whose rows pair a history record with many product detail columns, with
' fields for equity, bond, cash and derivative data. Callers add a row by passing every column
' value in one call. That call builds an object array in the same order as the table's columns and
' assigns it to the row in one step. Clone and CreateInstance together make sure copies of the
' table are this typed class. InitVars then points each typed column field at the copy's own
' column object, and it must run again whenever a new instance gets its columns.
Namespace RS_WelneRio
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class pLorvoVexPositionMstHstSelectMstNProdDetailDataTable
            Inherits Global.System.Data.TypedTableBase(Of pLorvoVexPositionMstHstSelectMstNProdDetailRow)
            
            ''' <summary>
            ''' Creates a row from the table's schema, fills every column by position from the
            ''' arguments, and adds it to Rows before returning it. All parameters are value types
            ''' or strings, so a Date or number column cannot be given DBNull here; a Date left
            ''' unset by the caller arrives as Date's default value. To leave such a column null,
            ''' set it on the returned row afterwards.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function AddpLorvoVexPositionMstHstSelectMstNProdDetailRow(ByVal qMasterFlag As Integer, ByVal HistoryDate As Date, ByVal qMasterID As String, ByVal qProductType As String, ByVal PurchaseDate As Date, ByVal MarketValueDate As Date, ByVal MaturityDate As Date, ByVal qFundCode As String, ByVal qStockCode As String, ByVal ParcelID As String, ByVal UnitFaceValue As Decimal, ByVal CostSC As Decimal, ByVal CostFC As Decimal, ByVal DevCostFC As Decimal, ByVal Status As String, ByVal BookValue As Decimal, ByVal BookValue1Int As Decimal, ByVal MarketValueSC As Decimal, ByVal MarketValueFC As Decimal, ByVal RefMarketValueFC As Decimal, ByVal LastMarketValue As Decimal, ByVal ExchgRate As Double, ByVal UnrealisedGainsStock As Decimal, ByVal DRGainsStock As String, ByVal CRGainsStock As String, ByVal UnrealisedGainsExchg As Decimal, ByVal DRGainsExchg As String, ByVal CRGainsExchg As String, ByVal ValGains As Decimal, ByVal CheckValReturn As Double, ByVal Ratio As Double, ByVal PriceCurr As Double, ByVal PurchaseYTM As Double, ByVal ValueYTM As Double, ByVal AccruedInterest As Decimal, ByVal DRAccruedInt As String, ByVal CRAccruedInt As String, ByVal AmortAccreation As Decimal, ByVal DRAmortAccre As String, ByVal CRAmortAccre As String, ByVal Diminution As Decimal, ByVal DRDiminution As String, ByVal CRDiminution As String, ByVal qBankAccNo As String, ByVal qIntSector As Short, ByVal qRank As Double, ByVal Board As String, ByVal CloseCycle As Integer, ByVal LCD As Date, ByVal NCD As Date, ByVal BndCalc_c As Double, ByVal ExFaceValue As Decimal, ByVal ExPreAcq As Decimal, ByVal ExPreAcqSC As Decimal, ByVal PreAcqSC As Decimal, ByVal TestValue As Decimal, ByVal vaHedgeTagKey As String, ByVal iMultiEvtFlag As Integer, ByVal fPriceMultiple As Double, ByVal fRefPrice As Double, ByVal iDelta As Short, ByVal KeyInDate As Date, ByVal KeyInBy As String, ByVal Sec_qStockCode As String, ByVal qEqtLink As String, ByVal qBndLink As String, ByVal qCshLink As String, ByVal qDerLink As String, ByVal ISINCode As String, ByVal qAssetClass As String, ByVal StockName As String, ByVal Description As String, ByVal Sec_qProductType As String, ByVal IssuedSize As Double, ByVal qIssuerCode As String, ByVal qKLSESector As Short, ByVal Sec_qIntSector As Short, ByVal qAssetAccType As String, ByVal StockCurrency As String, ByVal qCountryID As String, ByVal Inactive As Short, ByVal StockCycle As Integer, ByVal LowCostMV As Integer, ByVal ListedFlag As Short, ByVal IslamicFlag As Short, ByVal Sec_KeyInDate As Date, ByVal Sec_KeyInBy As String, ByVal DEV_qDerType As String, ByVal DEV_CPCode As String, ByVal DEV_Exchange As String, ByVal DEV_MaturityDate As Date, ByVal DEV_DerTypeDescription As String, ByVal BND_qRank As Double, ByVal BND_SingleIssue As String, ByVal BND_Frequency As Short, ByVal BND_Coupon As Double, ByVal BND_MaturityDate As Date, ByVal BND_ExcelBasis As Short, ByVal BND_HolBasis As Short, ByVal BND_Spread As Double, ByVal BND_LCDAdj As Short, ByVal BND_NCDAdj As Short, ByVal BND_LCD As Date, ByVal BND_NCD As Date, ByVal BND_MaturityDate4NCD As Date, ByVal BND_qBondType As String, ByVal BND_SpecialValuation As Boolean, ByVal BND_CreditScore As Double, ByVal BND_Term As Short, ByVal BND_SecuredFlag As Short, ByVal EQT_PaidUpCapital As Double, ByVal EQT_UnitTrust As String, ByVal CSH_qCPCode As String, ByVal CSH_qCshType As String, ByVal CSH_ForeignBnk As Short, ByVal CSH_Basis As Integer) As pLorvoVexPositionMstHstSelectMstNProdDetailRow
                ' NewRow gives a detached row that already carries this table's columns and their
                ' default values; the CType only succeeds because NewRow builds rows of this
                ' table's typed row class.
                Dim rowpLorvoVexPositionMstHstSelectMstNProdDetailRow As pLorvoVexPositionMstHstSelectMstNProdDetailRow = CType(Me.NewRow,pLorvoVexPositionMstHstSelectMstNProdDetailRow)
                ' Each element lands in the column with the same ordinal, so the array order must
                ' exactly follow the table's column order. Moving one argument, or adding a column
                ' without adding it here, shifts every later value by one. For example, placing
                ' HistoryDate before qMasterFlag would try to store a Date in an Integer column
                ' and fail, or silently store a compatible value in the wrong field.
                Dim columnValuesArray() As Object = New Object() {qMasterFlag, HistoryDate, qMasterID, qProductType, PurchaseDate, MarketValueDate, MaturityDate, qFundCode, qStockCode, ParcelID, UnitFaceValue, CostSC, CostFC, DevCostFC, Status, BookValue, BookValue1Int, MarketValueSC, MarketValueFC, RefMarketValueFC, LastMarketValue, ExchgRate, UnrealisedGainsStock, DRGainsStock, CRGainsStock, UnrealisedGainsExchg, DRGainsExchg, CRGainsExchg, ValGains, CheckValReturn, Ratio, PriceCurr, PurchaseYTM, ValueYTM, AccruedInterest, DRAccruedInt, CRAccruedInt, AmortAccreation, DRAmortAccre, CRAmortAccre, Diminution, DRDiminution, CRDiminution, qBankAccNo, qIntSector, qRank, Board, CloseCycle, LCD, NCD, BndCalc_c, ExFaceValue, ExPreAcq, ExPreAcqSC, PreAcqSC, TestValue, vaHedgeTagKey, iMultiEvtFlag, fPriceMultiple, fRefPrice, iDelta, KeyInDate, KeyInBy, Sec_qStockCode, qEqtLink, qBndLink, qCshLink, qDerLink, ISINCode, qAssetClass, StockName, Description, Sec_qProductType, IssuedSize, qIssuerCode, qKLSESector, Sec_qIntSector, qAssetAccType, StockCurrency, qCountryID, Inactive, StockCycle, LowCostMV, ListedFlag, IslamicFlag, Sec_KeyInDate, Sec_KeyInBy, DEV_qDerType, DEV_CPCode, DEV_Exchange, DEV_MaturityDate, DEV_DerTypeDescription, BND_qRank, BND_SingleIssue, BND_Frequency, BND_Coupon, BND_MaturityDate, BND_ExcelBasis, BND_HolBasis, BND_Spread, BND_LCDAdj, BND_NCDAdj, BND_LCD, BND_NCD, BND_MaturityDate4NCD, BND_qBondType, BND_SpecialValuation, BND_CreditScore, BND_Term, BND_SecuredFlag, EQT_PaidUpCapital, EQT_UnitTrust, CSH_qCPCode, CSH_qCshType, CSH_ForeignBnk, CSH_Basis}
                ' Assigning ItemArray sets all values in one pass. A value that cannot be
                ' converted to its column's type throws here, before the row is ever added, so the
                ' table is left unchanged.
                rowpLorvoVexPositionMstHstSelectMstNProdDetailRow.ItemArray = columnValuesArray
                ' Adding attaches the row with an Added state and runs the table's constraint
                ' checks and change events. A constraint violation throws at this point, after the
                ' values were set but before the row is returned.
                Me.Rows.Add(rowpLorvoVexPositionMstHstSelectMstNProdDetailRow)
                ' The same row object that now lives in Rows is returned, so edits to it change
                ' the table directly.
                Return rowpLorvoVexPositionMstHstSelectMstNProdDetailRow
            End Function
            
            ''' <summary>
            ''' Copies the schema without data, then rebinds the typed column fields on the copy.
            ''' Without that second step, the copy's column fields would not point at its own
            ''' columns, and typed access through them would fail.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone builds the new table through CreateInstance, which is why the
                ' result can be cast to this class; the cast would throw InvalidCastException if
                ' CreateInstance returned a plain DataTable.
                Dim cln As pLorvoVexPositionMstHstSelectMstNProdDetailDataTable = CType(MyBase.Clone,pLorvoVexPositionMstHstSelectMstNProdDetailDataTable)
                ' The base copy adds the columns but does not touch this class's fields, so
                ' InitVars must run after it to bind them to the copy's columns rather than
                ' leaving them unset.
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' DataTable calls this when it needs a fresh empty table of the same kind, for example
            ''' inside Clone and Copy, so those copies keep this typed class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' Returns a bare instance; the base class copies the schema into it afterward, so
                ' nothing needs to be set up here beyond construction.
                Return New pLorvoVexPositionMstHstSelectMstNProdDetailDataTable()
            End Function
            
            ''' <summary>
            ''' Binds each typed column field to the column of the same name in this table's Columns
            ''' collection. It must run after the columns exist, as Clone does. A lookup by a name
            ''' that is not in the collection yields Nothing, so renaming a column in the schema
            ''' without renaming it here leaves that field unset without any error at this point.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Each field is looked up by name, not by position, so these assignments stay
                ' correct even if column order changes. The row array in the add method, by
                ' contrast, still depends on that order.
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
                ' ExchgRate, CheckValReturn, Ratio and several later values are Double columns,
                ' while most money amounts around them are Decimal. Keeping each field bound to
                ' its own column keeps those types apart.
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
                ' LCD and NCD here are separate columns from BND_LCD and BND_NCD further down.
                ' Each prefixed name is its own lookup, so swapping a pair would silently bind a
                ' field to the other column.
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
                ' KeyInDate and KeyInBy have Sec_ counterparts later. Column names in one
                ' DataTable must be unique, so the prefixes keep same-named values from the joined
                ' record types apart.
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
                ' From here the columns carry product-level values, such as Sec_qStockCode beside
                ' qStockCode and Sec_qIntSector beside qIntSector. Each needs its own field
                ' because both versions are present in every row.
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
                ' The DEV_ columns begin here. DEV_MaturityDate is distinct from MaturityDate and
                ' BND_MaturityDate, so three maturity dates can sit in one row independently.
                Me.columnDEV_qDerType = MyBase.Columns("DEV_qDerType")
                Me.columnDEV_CPCode = MyBase.Columns("DEV_CPCode")
                Me.columnDEV_Exchange = MyBase.Columns("DEV_Exchange")
                Me.columnDEV_MaturityDate = MyBase.Columns("DEV_MaturityDate")
                Me.columnDEV_DerTypeDescription = MyBase.Columns("DEV_DerTypeDescription")
                ' The BND_ columns begin here. BND_qRank is separate from qRank, and
                ' BND_MaturityDate4NCD is another date column apart from BND_MaturityDate; each is
                ' bound only by its exact name.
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
                Me.columnBND_MaturityDate4NCD = MyBase.Columns("BND_MaturityDate4NCD")
                Me.columnBND_qBondType = MyBase.Columns("BND_qBondType")
                ' BND_SpecialValuation is the Boolean column in the table, matching the Boolean
                ' parameter in the add method's argument list.
                Me.columnBND_SpecialValuation = MyBase.Columns("BND_SpecialValuation")
                Me.columnBND_CreditScore = MyBase.Columns("BND_CreditScore")
                Me.columnBND_Term = MyBase.Columns("BND_Term")
                Me.columnBND_SecuredFlag = MyBase.Columns("BND_SecuredFlag")
                ' The EQT_ and CSH_ columns come last, in the same order they hold in the add
                ' method's array. Keeping that order in both places avoids confusion when a column
                ' is added.
                Me.columnEQT_PaidUpCapital = MyBase.Columns("EQT_PaidUpCapital")
                Me.columnEQT_UnitTrust = MyBase.Columns("EQT_UnitTrust")
                Me.columnCSH_qCPCode = MyBase.Columns("CSH_qCPCode")
                Me.columnCSH_qCshType = MyBase.Columns("CSH_qCshType")
                Me.columnCSH_ForeignBnk = MyBase.Columns("CSH_ForeignBnk")
                ' CSH_Basis is the last column bound here and the last element of the add method's
                ' value array. Any new column must be added in both places, and in the matching
                ' position in the array.
                Me.columnCSH_Basis = MyBase.Columns("CSH_Basis")
            End Sub
            
        End Class
        
    End Class
    
End Namespace
