' Defines part of a typed DataTable inside the DsProGenBo dataset: it appends fully populated rows
' and keeps the table's typed column fields valid after cloning. To add a row, the caller passes
' one value per column to the Add method, which packs them by position into a new row's ItemArray
' and appends that row to Rows. To clone, Clone calls the DataTable base clone, which asks
' CreateInstance for an empty instance of this same class and copies the schema into it. InitVars
' then re-binds each column field by name. The Add method depends on column position, while
' InitVars depends on column names, so both must match the schema.
Namespace RS_OmgeoAdapter
Partial Public Class DsProGenBo
    Inherits System.Data.DataSet
    
    Partial Public Class pLorvoVexPositionMstHstSelectMstNProdDetailDataTable
        Inherits System.Data.TypedTableBase(Of pLorvoVexPositionMstHstSelectMstNProdDetailRow)
        
        ''' <summary>
        ''' Builds and attaches a row in one call. The result is the same row object, now in Rows.
        ''' Every parameter is a non-nullable value type or a String, so this overload cannot put
        ''' DBNull into a Date or numeric column. To leave such a column null, create the row with
        ''' NewRow, set fields individually, and add it yourself. A failure in either the ItemArray
        ''' assignment or Rows.Add raises an exception before Return, so the caller never receives a
        ''' half-added row.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddpLorvoVexPositionMstHstSelectMstNProdDetailRow(ByVal qMasterFlag As Integer, ByVal HistoryDate As Date, ByVal qMasterID As String, ByVal qProductType As String, ByVal PurchaseDate As Date, ByVal MarketValueDate As Date, ByVal MaturityDate As Date, ByVal qFundCode As String, ByVal qStockCode As String, ByVal ParcelID As String, ByVal UnitFaceValue As Decimal, ByVal CostSC As Decimal, ByVal CostFC As Decimal, ByVal DevCostFC As Decimal, ByVal Status As String, ByVal BookValue As Decimal, ByVal BookValue1Int As Decimal, ByVal MarketValueSC As Decimal, ByVal MarketValueFC As Decimal, ByVal RefMarketValueFC As Decimal, ByVal LastMarketValue As Decimal, ByVal ExchgRate As Double, ByVal UnrealisedGainsStock As Decimal, ByVal DRGainsStock As String, ByVal CRGainsStock As String, ByVal UnrealisedGainsExchg As Decimal, ByVal DRGainsExchg As String, ByVal CRGainsExchg As String, ByVal ValGains As Decimal, ByVal CheckValReturn As Double, ByVal Ratio As Double, ByVal PriceCurr As Double, ByVal PurchaseYTM As Double, ByVal ValueYTM As Double, ByVal AccruedInterest As Decimal, ByVal DRAccruedInt As String, ByVal CRAccruedInt As String, ByVal AmortAccreation As Decimal, ByVal DRAmortAccre As String, ByVal CRAmortAccre As String, ByVal Diminution As Decimal, ByVal DRDiminution As String, ByVal CRDiminution As String, ByVal qBankAccNo As String, ByVal qIntSector As Short, ByVal qRank As Double, ByVal Board As String, ByVal CloseCycle As Integer, ByVal LCD As Date, ByVal NCD As Date, ByVal BndCalc_c As Double, ByVal ExFaceValue As Decimal, ByVal ExPreAcq As Decimal, ByVal ExPreAcqSC As Decimal, ByVal PreAcqSC As Decimal, ByVal TestValue As Decimal, ByVal vaHedgeTagKey As String, ByVal iMultiEvtFlag As Integer, ByVal fPriceMultiple As Double, ByVal fRefPrice As Double, ByVal iDelta As Short, ByVal KeyInDate As Date, ByVal KeyInBy As String, ByVal Sec_qStockCode As String, ByVal qEqtLink As String, ByVal qBndLink As String, ByVal qCshLink As String, ByVal qDerLink As String, ByVal ISINCode As String, ByVal qAssetClass As String, ByVal StockName As String, ByVal Description As String, ByVal Sec_qProductType As String, ByVal IssuedSize As Double, ByVal qIssuerCode As String, ByVal qKLSESector As Short, ByVal Sec_qIntSector As Short, ByVal qAssetAccType As String, ByVal StockCurrency As String, ByVal qCountryID As String, ByVal Inactive As Short, ByVal StockCycle As Integer, ByVal LowCostMV As Integer, ByVal ListedFlag As Short, ByVal IslamicFlag As Short, ByVal Sec_KeyInDate As Date, ByVal Sec_KeyInBy As String, ByVal DEV_qDerType As String, ByVal DEV_CPCode As String, ByVal DEV_Exchange As String, ByVal DEV_MaturityDate As Date, ByVal DEV_DerTypeDescription As String, ByVal BND_qRank As Double, ByVal BND_SingleIssue As String, ByVal BND_Frequency As Short, ByVal BND_Coupon As Double, ByVal BND_MaturityDate As Date, ByVal BND_ExcelBasis As Short, ByVal BND_HolBasis As Short, ByVal BND_Spread As Double, ByVal BND_LCDAdj As Short, ByVal BND_NCDAdj As Short, ByVal BND_LCD As Date, ByVal BND_NCD As Date, ByVal BND_MaturityDate4NCD As Date, ByVal BND_qBondType As String, ByVal BND_SpecialValuation As Boolean, ByVal BND_CreditScore As Double, ByVal BND_Term As Short, ByVal BND_SecuredFlag As Short, ByVal EQT_PaidUpCapital As Double, ByVal EQT_UnitTrust As String, ByVal CSH_qCPCode As String, ByVal CSH_qCshType As String, ByVal CSH_ForeignBnk As Short, ByVal CSH_Basis As Integer) As pLorvoVexPositionMstHstSelectMstNProdDetailRow
            ' NewRow gives a row that carries this table's schema but is not in Rows yet. The cast
            ' works only because this table produces pLorvoVexPositionMstHstSelectMstNProdDetailRow
            ' instances.
            Dim row As pLorvoVexPositionMstHstSelectMstNProdDetailRow = CType(Me.NewRow,pLorvoVexPositionMstHstSelectMstNProdDetailRow)
            ' Values map to columns by array index, not by name. qMasterFlag lands in column 0,
            ' HistoryDate in column 1, and so on. The schema must declare its columns in exactly
            ' this order. If two same-typed neighbours such as CostSC and CostFC were swapped
            ' here, no error would occur, but each value would be stored in the other's column.
            Dim columnValuesArray() As Object = New Object() {qMasterFlag, HistoryDate, qMasterID, qProductType, PurchaseDate, MarketValueDate, MaturityDate, qFundCode, qStockCode, ParcelID, UnitFaceValue, CostSC, CostFC, DevCostFC, Status, BookValue, BookValue1Int, MarketValueSC, MarketValueFC, RefMarketValueFC, LastMarketValue, ExchgRate, UnrealisedGainsStock, DRGainsStock, CRGainsStock, UnrealisedGainsExchg, DRGainsExchg, CRGainsExchg, ValGains, CheckValReturn, Ratio, PriceCurr, PurchaseYTM, ValueYTM, AccruedInterest, DRAccruedInt, CRAccruedInt, AmortAccreation, DRAmortAccre, CRAmortAccre, Diminution, DRDiminution, CRDiminution, qBankAccNo, qIntSector, qRank, Board, CloseCycle, LCD, NCD, BndCalc_c, ExFaceValue, ExPreAcq, ExPreAcqSC, PreAcqSC, TestValue, vaHedgeTagKey, iMultiEvtFlag, fPriceMultiple, fRefPrice, iDelta, KeyInDate, KeyInBy, Sec_qStockCode, qEqtLink, qBndLink, qCshLink, qDerLink, ISINCode, qAssetClass, StockName, Description, Sec_qProductType, IssuedSize, qIssuerCode, qKLSESector, Sec_qIntSector, qAssetAccType, StockCurrency, qCountryID, Inactive, StockCycle, LowCostMV, ListedFlag, IslamicFlag, Sec_KeyInDate, Sec_KeyInBy, DEV_qDerType, DEV_CPCode, DEV_Exchange, DEV_MaturityDate, DEV_DerTypeDescription, BND_qRank, BND_SingleIssue, BND_Frequency, BND_Coupon, BND_MaturityDate, BND_ExcelBasis, BND_HolBasis, BND_Spread, BND_LCDAdj, BND_NCDAdj, BND_LCD, BND_NCD, BND_MaturityDate4NCD, BND_qBondType, BND_SpecialValuation, BND_CreditScore, BND_Term, BND_SecuredFlag, EQT_PaidUpCapital, EQT_UnitTrust, CSH_qCPCode, CSH_qCshType, CSH_ForeignBnk, CSH_Basis}
            ' The ItemArray setter converts each element to its column's DataType, so a value that
            ' cannot be converted throws here. An array with more elements than the table has
            ' columns raises an ArgumentException. In both cases the row is still detached, so
            ' Rows is not changed.
            row.ItemArray = columnValuesArray
            ' Adding the row makes it part of the table with RowState Added and enforces the
            ' table's constraints, such as unique keys and AllowDBNull. A duplicate key or a
            ' constraint violation throws at this point, and the row does not join Rows.
            Me.Rows.Add(row)
            ' Returns the attached row, so the caller can read values the table filled in, such as
            ' defaults or expressions, or change it further. Any later edit is tracked as a change
            ' to a row in the Added state.
            Return row
        End Function
        
        ''' <summary>
        ''' The base clone copies structure only (columns, constraints and settings), never rows.
        ''' The typed column fields are private to this class, so the base clone leaves them unset
        ''' on the new instance.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            ' The cast succeeds because the base clone creates its instance through
            ' CreateInstance, which this class overrides to return its own type. If that override
            ' returned a plain DataTable, this line would throw InvalidCastException.
            Dim cln As pLorvoVexPositionMstHstSelectMstNProdDetailDataTable = CType(MyBase.Clone,pLorvoVexPositionMstHstSelectMstNProdDetailDataTable)
            ' Without this call, every column field of the clone would stay Nothing even though
            ' its Columns collection is fully populated. Any typed column property or typed row
            ' accessor on the clone would then fail. The call has to come after the base clone,
            ' because only then do the columns exist to look up.
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' DataTable calls this whenever it needs a blank table of the same runtime type, for
        ''' example during Clone or Copy. Returning a new instance of this class rather than a plain
        ''' DataTable keeps the derived type, and with it the typed members, through those
        ''' operations.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            Return CType(New pLorvoVexPositionMstHstSelectMstNProdDetailDataTable,DataTable)
        End Function
        
        ''' <summary>
        ''' Binds each typed column field to the DataColumn of the same name in the base Columns
        ''' collection. A name lookup that finds no column returns Nothing, so a renamed or missing
        ''' column leaves its field empty instead of failing here; the error only appears when that
        ''' field is used. Callers must run this after columns have been added or copied, as Clone
        ''' does. Calling it again just re-reads the same columns.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Unlike the positional array in the Add method, these lookups are by name, so the
            ' order of these lines does not matter. Reordering columns in the schema breaks the
            ' Add method, not this method.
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
            ' ExchgRate is bound like every other column, whatever its data type (the Add method
            ' passes it as Double). InitVars neither checks nor converts types; it only stores the
            ' column reference.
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
            ' Sec_qStockCode and the other Sec_-prefixed names are separate columns from their
            ' unprefixed counterparts such as qStockCode. Each one has its own field, its own
            ' lookup, and its own position in the Add method's array.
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
            ' The DEV_, BND_, EQT_ and CSH_ prefixed columns follow the same pattern. Each field
            ' must be assigned the column whose name matches it exactly, or typed access would
            ' read and write the wrong data.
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
            ' This is the last binding. A column added to the schema needs three matching changes:
            ' a field, a lookup line here, and a parameter in the Add method at the same index the
            ' column has in the table. Otherwise typed access and positional row creation will
            ' disagree with the schema.
            Me.columnCSH_Basis = MyBase.Columns("CSH_Basis")
        End Sub
        
    End Class
    
End Class
End Namespace
