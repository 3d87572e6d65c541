' Defines a typed table, nested in a typed DataSet, whose rows hold well over a hundred columns of
' mixed text, date, integer, decimal, floating-point and boolean values. A row is added by passing
' every value at once: the values are placed by position into a new row, and the row is then
' attached to the table. Cloning copies the table's structure through the base DataTable
' machinery, which builds the copy through CreateInstance. InitVars then points the copy's column
' fields at its own columns. The column fields, the add method's parameter order and the schema's
' column order must all stay aligned, because nothing here matches values to columns by name.
Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization
Imports GZipEncoder
Imports FendarenCommonLib


Namespace RS_LimitEngine
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class pLorvoVexPositionMstHstSelectMstNProdDetailDataTable
            Inherits Global.System.Data.TypedTableBase(Of pLorvoVexPositionMstHstSelectMstNProdDetailRow)
            
            ''' <summary>
            ''' Builds and attaches one complete row in a single call. Every parameter is a plain
            ''' value type or a String, so this overload cannot store DBNull in a value-type column;
            ''' callers who need empty cells must set them on the row in another way. The result is
            ''' the attached row, so the caller can keep editing it, and those edits are tracked as
            ''' changes to a row already in the Added state.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
                ' NewRow gives a detached row that already has this table's schema and column
                ' defaults. It is not in Rows yet, so a failure before the Add below leaves the
                ' table unchanged.
                Dim rowpLorvoVexPositionMstHstSelectMstNProdDetailRow As pLorvoVexPositionMstHstSelectMstNProdDetailRow = CType(Me.NewRow,pLorvoVexPositionMstHstSelectMstNProdDetailRow)
                ' The values are matched to columns by position, not by name. Element 0
                ' (qMasterFlag) lands in the first column, element 1 (HistoryDate) in the second,
                ' and so on through CSH_Basis in the last. Reordering parameters or schema columns
                ' without reordering this list silently swaps values between columns of compatible
                ' types.
                Dim columnValuesArray() As Object = New Object() {qMasterFlag, HistoryDate, qMasterID, qProductType, PurchaseDate, MarketValueDate, MaturityDate, qFundCode, qStockCode, ParcelID, UnitFaceValue, CostSC, CostFC, DevCostFC, Status, BookValue, BookValue1Int, MarketValueSC, MarketValueFC, RefMarketValueFC, LastMarketValue, ExchgRate, UnrealisedGainsStock, DRGainsStock, CRGainsStock, UnrealisedGainsExchg, DRGainsExchg, CRGainsExchg, ValGains, CheckValReturn, Ratio, PriceCurr, PurchaseYTM, ValueYTM, AccruedInterest, DRAccruedInt, CRAccruedInt, AmortAccreation, DRAmortAccre, CRAmortAccre, Diminution, DRDiminution, CRDiminution, qBankAccNo, qIntSector, qRank, Board, CloseCycle, LCD, NCD, BndCalc_c, ExFaceValue, ExPreAcq, ExPreAcqSC, PreAcqSC, TestValue, vaHedgeTagKey, iMultiEvtFlag, fPriceMultiple, fRefPrice, iDelta, KeyInDate, KeyInBy, Sec_qStockCode, qEqtLink, qBndLink, qCshLink, qDerLink, ISINCode, qAssetClass, StockName, Description, Sec_qProductType, IssuedSize, qIssuerCode, qKLSESector, Sec_qIntSector, qAssetAccType, StockCurrency, qCountryID, Inactive, StockCycle, LowCostMV, ListedFlag, IslamicFlag, Sec_KeyInDate, Sec_KeyInBy, DEV_qDerType, DEV_CPCode, DEV_Exchange, DEV_MaturityDate, DEV_DerTypeDescription, BND_qRank, BND_SingleIssue, BND_Frequency, BND_Coupon, BND_MaturityDate, BND_ExcelBasis, BND_HolBasis, BND_Spread, BND_LCDAdj, BND_NCDAdj, BND_LCD, BND_NCD, BND_MaturityDate4NCD, BND_qBondType, BND_SpecialValuation, BND_CreditScore, BND_Term, BND_SecuredFlag, EQT_PaidUpCapital, EQT_UnitTrust, CSH_qCPCode, CSH_qCshType, CSH_ForeignBnk, CSH_Basis}
                ' Assigning ItemArray converts each boxed value to its column's DataType. A value
                ' that cannot be converted throws here, while the row is still detached.
                rowpLorvoVexPositionMstHstSelectMstNProdDetailRow.ItemArray = columnValuesArray
                ' Attaching the row sets its state to Added and raises the table's row-change
                ' events. It also enforces any constraints the table carries. For example, a
                ' primary-key duplicate or a null in a non-null column throws at this point and
                ' leaves the row out of Rows.
                Me.Rows.Add(rowpLorvoVexPositionMstHstSelectMstNProdDetailRow)
                ' Returns the same instance that was filled and attached, not a copy.
                Return rowpLorvoVexPositionMstHstSelectMstNProdDetailRow
            End Function
            
            ''' <summary>
            ''' Produces an empty table with the same columns and constraints but no rows, as
            ''' DataTable.Clone copies structure only. The typed column fields need to be rebound
            ''' afterwards. Without that, the clone's typed accessors would not reliably refer to
            ''' the DataColumn objects the clone actually owns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The cast cannot fail in normal use, because the base Clone obtains its new table
                ' from CreateInstance, which returns this class.
                Dim cln As pLorvoVexPositionMstHstSelectMstNProdDetailDataTable = CType(MyBase.Clone,pLorvoVexPositionMstHstSelectMstNProdDetailDataTable)
                ' Rebinding must follow the base Clone: only then does the copy's Columns
                ' collection hold the columns InitVars looks up.
                cln.InitVars
                ' The returned table shares no DataColumn or row objects with this one, so changes
                ' to either do not reach the other.
                Return cln
            End Function
            
            ''' <summary>
            ''' DataTable calls this whenever it needs a fresh, empty table of the same class, as
            ''' Clone does above. Returning a plain DataTable here would make the cast in Clone
            ''' throw and would lose the typed add method.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' A new instance through the parameterless constructor; the base machinery fills
                ' in the structure after this returns.
                Return New pLorvoVexPositionMstHstSelectMstNProdDetailDataTable()
            End Function
            
            ''' <summary>
            ''' Reads existing columns into the typed fields and never creates, removes or retypes a
            ''' column. It therefore has to run after the column collection is complete, which Clone
            ''' ensures by calling it last. Each assignment overwrites the field, so calling it
            ''' again after the columns have been replaced simply rebinds the fields.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Each column is found by its exact name. The string indexer on Columns returns
                ' Nothing for a missing name, so renaming a column in the schema without changing
                ' the matching string here leaves the field Nothing with no error at this point.
                ' The failure appears later, at the first typed access to that column. The names
                ' must also stay in step with the field list and the value order in
                ' AddpLorvoVexPositionMstHstSelectMstNProdDetailRow.
                Me.columnqMasterFlag = MyBase.Columns("qMasterFlag")
                ' The second column in schema order, matching the second element of the value
                ' array in the add method.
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
                ' Bound to a column whose add parameter is a Double, while the surrounding cost
                ' and value parameters are Decimal. A schema change to Decimal would still accept
                ' Double values by conversion, possibly with rounding, rather than fail.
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
                ' This column and Sec_qIntSector further down are both Short, so swapping their
                ' lookups or their places in the add order would go unnoticed at run time.
                Me.columnqIntSector = MyBase.Columns("qIntSector")
                Me.columnqRank = MyBase.Columns("qRank")
                Me.columnBoard = MyBase.Columns("Board")
                Me.columnCloseCycle = MyBase.Columns("CloseCycle")
                ' Plain LCD and NCD are separate columns from BND_LCD and BND_NCD below, each with
                ' its own field. The two pairs have the same date type, so a mix-up between them
                ' raises no conversion error.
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
                ' The Sec_ prefix marks a second column separate from qStockCode, both
                ' String-typed. Binding one field to the other's name would raise no error
                ' anywhere in this class.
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
                ' Paired with qIntSector above; the prefix is the only difference in the lookup
                ' string.
                Me.columnSec_qIntSector = MyBase.Columns("Sec_qIntSector")
                Me.columnqAssetAccType = MyBase.Columns("qAssetAccType")
                Me.columnStockCurrency = MyBase.Columns("StockCurrency")
                Me.columnqCountryID = MyBase.Columns("qCountryID")
                Me.columnInactive = MyBase.Columns("Inactive")
                Me.columnStockCycle = MyBase.Columns("StockCycle")
                Me.columnLowCostMV = MyBase.Columns("LowCostMV")
                Me.columnListedFlag = MyBase.Columns("ListedFlag")
                Me.columnIslamicFlag = MyBase.Columns("IslamicFlag")
                ' A second key-in date and user pair, separate from KeyInDate and KeyInBy, with
                ' the same types as that pair.
                Me.columnSec_KeyInDate = MyBase.Columns("Sec_KeyInDate")
                Me.columnSec_KeyInBy = MyBase.Columns("Sec_KeyInBy")
                Me.columnDEV_qDerType = MyBase.Columns("DEV_qDerType")
                Me.columnDEV_CPCode = MyBase.Columns("DEV_CPCode")
                Me.columnDEV_Exchange = MyBase.Columns("DEV_Exchange")
                ' A third maturity-date column, alongside MaturityDate and BND_MaturityDate, all
                ' Date-typed. The order in the add method is what tells them apart.
                Me.columnDEV_MaturityDate = MyBase.Columns("DEV_MaturityDate")
                Me.columnDEV_DerTypeDescription = MyBase.Columns("DEV_DerTypeDescription")
                Me.columnBND_qRank = MyBase.Columns("BND_qRank")
                Me.columnBND_SingleIssue = MyBase.Columns("BND_SingleIssue")
                Me.columnBND_Frequency = MyBase.Columns("BND_Frequency")
                Me.columnBND_Coupon = MyBase.Columns("BND_Coupon")
                Me.columnBND_MaturityDate = MyBase.Columns("BND_MaturityDate")
                ' BND_ExcelBasis and BND_HolBasis are adjacent Short columns, so an order slip
                ' between them in the schema or the add list would swap their contents silently.
                Me.columnBND_ExcelBasis = MyBase.Columns("BND_ExcelBasis")
                Me.columnBND_HolBasis = MyBase.Columns("BND_HolBasis")
                Me.columnBND_Spread = MyBase.Columns("BND_Spread")
                Me.columnBND_LCDAdj = MyBase.Columns("BND_LCDAdj")
                Me.columnBND_NCDAdj = MyBase.Columns("BND_NCDAdj")
                Me.columnBND_LCD = MyBase.Columns("BND_LCD")
                Me.columnBND_NCD = MyBase.Columns("BND_NCD")
                ' Another Date column next to BND_LCD and BND_NCD. Its position in the add list
                ' sits between BND_NCD and BND_qBondType and must stay there.
                Me.columnBND_MaturityDate4NCD = MyBase.Columns("BND_MaturityDate4NCD")
                Me.columnBND_qBondType = MyBase.Columns("BND_qBondType")
                ' This column takes the only Boolean parameter in the add method, so a type
                ' mismatch in its position is the most likely to surface as a conversion error
                ' rather than a silent swap.
                Me.columnBND_SpecialValuation = MyBase.Columns("BND_SpecialValuation")
                Me.columnBND_CreditScore = MyBase.Columns("BND_CreditScore")
                Me.columnBND_Term = MyBase.Columns("BND_Term")
                Me.columnBND_SecuredFlag = MyBase.Columns("BND_SecuredFlag")
                ' A Double-typed column; the add method places its value immediately after
                ' BND_SecuredFlag.
                Me.columnEQT_PaidUpCapital = MyBase.Columns("EQT_PaidUpCapital")
                Me.columnEQT_UnitTrust = MyBase.Columns("EQT_UnitTrust")
                Me.columnCSH_qCPCode = MyBase.Columns("CSH_qCPCode")
                Me.columnCSH_qCshType = MyBase.Columns("CSH_qCshType")
                Me.columnCSH_ForeignBnk = MyBase.Columns("CSH_ForeignBnk")
                ' The last column in schema order and the last element of the value array. A new
                ' column added to the schema after it needs a matching field here, a new parameter
                ' and a new array element at the end to keep positions aligned.
                Me.columnCSH_Basis = MyBase.Columns("CSH_Basis")
            End Sub
            
        End Class
        
    End Class
    
End Namespace
