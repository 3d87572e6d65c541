' A strongly typed in-memory table, nested in the DsProGenBo DataSet, that holds rows of one fixed
' 148-column shape. Rows enter in one of two ways. A caller can add a row that was built already,
' or it can pass one argument per column to the wide Add overload, which packs them by position
' into the row's ItemArray. Clone and CreateInstance make copies come back as this same table
' type. Clone then calls InitVars, which re-reads every cached column field by name from Columns.
' Those cached fields are state that must be refreshed whenever the Columns collection is rebuilt,
' and the wide overload's argument order must follow the column order.
Option Strict Off
Option Explicit On

Namespace RS_WelneRio
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class pvLorvoVexPositionMstHstGetDerHoldingSelectDataTable
            Inherits Global.System.Data.TypedTableBase(Of pvLorvoVexPositionMstHstGetDerHoldingSelectRow)
            
            ''' <summary>
            ''' Shares one handler delegate type with the Deleted event below, so the same method
            ''' can be attached to either event.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvLorvoVexPositionMstHstGetDerHoldingSelectRowDeleting As pvLorvoVexPositionMstHstGetDerHoldingSelectRowChangeEventHandler
            
            ''' <summary>
            ''' Attaching a handler makes this table hold a reference to the subscriber until the
            ''' handler is removed. A long-lived table can therefore keep short-lived subscribers
            ''' alive.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvLorvoVexPositionMstHstGetDerHoldingSelectRowDeleted As pvLorvoVexPositionMstHstGetDerHoldingSelectRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row that was prepared beforehand, such as one from this table's NewRow filled
            ''' through its own members. Rows.Add throws ArgumentException if the row already
            ''' belongs to this table or to another one. It also throws when a column constraint is
            ''' violated. On success the row's state moves from Detached to Added.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpvLorvoVexPositionMstHstGetDerHoldingSelectRow(ByVal row As pvLorvoVexPositionMstHstGetDerHoldingSelectRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds, fills and attaches a row in one call, taking one argument per column, and
            ''' returns the attached row. Every argument is required. Columns that should keep their
            ''' defaults therefore still need some value, and Date or numeric parameters cannot take
            ''' a database null here.
            ''' </summary>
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
                ' The CType cast relies on NewRow handing back this table's typed row class. If
                ' NewRow produced any other row type, the cast would throw InvalidCastException.
                ' The new row carries the column defaults and stays Detached until Rows.Add below.
                Dim rowpvLorvoVexPositionMstHstGetDerHoldingSelectRow As pvLorvoVexPositionMstHstGetDerHoldingSelectRow = CType(Me.NewRow,pvLorvoVexPositionMstHstGetDerHoldingSelectRow)
                ' Values are matched to columns only by position. Element 0 goes to the first
                ' column (qMasterFlag), element 1 to HistoryDate, and so on up to ValMethod1 at
                ' index 147. Many neighbouring parameters share a type; qStockCode, qStockCode1
                ' and qStockCode2 are all String, for example. Swapping two such arguments still
                ' compiles and silently stores each value in the other's column. Value-type
                ' arguments are boxed into the Object array.
                Dim columnValuesArray() As Object = New Object() {qMasterFlag, HistoryDate, qMasterID, qProductType, PurchaseDate, MarketValueDate, MaturityDate, qFundCode, qStockCode, ParcelID, UnitFaceValue, CostSC, CostFC, DevCostFC, Status, BookValue, BookValue1Int, MarketValueSC, MarketValueFC, RefMarketValueFC, LastMarketValue, ExchgRate, UnrealisedGainsStock, DRGainsStock, CRGainsStock, UnrealisedGainsExchg, DRGainsExchg, CRGainsExchg, TIncome, TRealisedGain, TRealisedGainFX, TUnrealisedGainsStock, TUnrealisedGainsExchg, ValGains, CheckValReturn, Ratio, PriceCurr, PurchaseYTM, ValueYTM, AccruedInterest, DRAccruedInt, CRAccruedInt, AmortAccreation, DRAmortAccre, CRAmortAccre, Diminution, DRDiminution, CRDiminution, qBankAccNo, qIntSector, qRank, Board, CloseCycle, LCD, NCD, BndCalc_c, ExFaceValue, ExPreAcq, ExPreAcqSC, PreAcqSC, TestValue, vaHedgeTagKey, iMultiEvtFlag, fPriceMultiple, fRefPrice, iDelta, ValFlag, Duration, MaturityProfit, qInvType, BCC, KeyInDate, KeyInBy, qStockCode1, qEqtLink, qBndLink, qCshLink, qDerLink, ISINCode, qAssetClass, ComplianceAssetClass, StockName, Description, qProductType1, IssuedSize, qIssuerCode, qKLSESector, qIntSector1, qAssetAccType, StockCurrency, qCountryID, Inactive, StockCycle, LowCostMV, ListedFlag, IslamicFlag, KeyInDate1, KeyInBy1, RebatableFlag, RebateFeeRate, IDSource, qDerLink1, qStockCode2, qDerType, qCPCode, Exchange, MaturityDate1, fPriceMultiple1, iContractMultiple, mnSpotMthDep, mnBackMthDep, mnSpreadDep, mnClearingFee, iMaxContractLimit, vaOptType_PutCall, vaOptType_AE, fStrikePrice, vaLinkedAsset, fIntRate, dtLCD, dtNCD, qCurrencyCode, vaFloatIndex, iFrecuency, Basis, qFloatCurrency, iCalcMethod, qCurrencyPair, AmortYTM, AccruedInterestSC, AccIntFx, DrAccIntFx, CrAccIntFx, AmortAccreationSC, AmortAccreFX, DrAmortAccreFX, CrAmortAccreFX, ECLTest, ValMethod, WTHTax, DrWTHTax, CrWTHTax, CshMstAccruedValuation, PreAcqFC, GLPrefix, qAgentCode, qUTFLink, ValMethod1}
                ' The ItemArray setter assigns each element to the column at the same index and
                ' converts it to that column's DataType. An array longer than the column count
                ' throws ArgumentException. A value that cannot be converted to its column's type
                ' also throws. Adding, removing or reordering a column means changing this array,
                ' the parameter list and the column definitions together.
                rowpvLorvoVexPositionMstHstGetDerHoldingSelectRow.ItemArray = columnValuesArray
                ' The row is filled completely before it is attached, so constraint checks and
                ' row-change notifications see finished values. If Add throws, the row stays
                ' Detached and is not returned.
                Me.Rows.Add(rowpvLorvoVexPositionMstHstGetDerHoldingSelectRow)
                ' Returns the same instance that now sits in Rows, so later edits through it
                ' change the table's data directly.
                Return rowpvLorvoVexPositionMstHstGetDerHoldingSelectRow
            End Function
            
            ''' <summary>
            ''' Produces a schema-only copy of this table, keeping its columns and constraints but
            ''' no rows, typed as this table class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone builds the copy through the CreateInstance override below, which
                ' is why the cast to this table type succeeds. It copies the schema but not the
                ' data rows.
                Dim cln As pvLorvoVexPositionMstHstGetDerHoldingSelectDataTable = CType(MyBase.Clone,pvLorvoVexPositionMstHstGetDerHoldingSelectDataTable)
                ' The base clone builds its own DataColumn objects, so the clone's cached column
                ' fields must be rebound to them. Without this call those fields would not refer
                ' to the clone's columns, and column-based access on the copy would not work
                ' against its own schema.
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' The base DataTable calls this when it needs a fresh, empty table of the same kind,
            ''' as Clone does. Returning a plain DataTable instead would make the cast in Clone
            ''' throw InvalidCastException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New pvLorvoVexPositionMstHstGetDerHoldingSelectDataTable()
            End Function
            
            ''' <summary>
            ''' Rebinds each cached column field by looking up its column by name in Columns. The
            ''' DataColumnCollection string indexer returns Nothing when no column has that name. A
            ''' renamed or missing column therefore leaves its field Nothing without raising any
            ''' error here, and the failure shows up only where that field is later used. Call this
            ''' again whenever the Columns collection is rebuilt, as Clone does.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Unlike the Add overload above, these lookups do not depend on column position,
                ' only on names. The sequence still follows the same order as that overload's
                ' value array, so it serves as a reference when checking which index maps to which
                ' column.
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
                ' Each DR and CR string column is looked up independently of the amount column
                ' beside it. If one name is missing, only that one field ends up Nothing and its
                ' neighbours stay bound.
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
                ' qIntSector here and qIntSector1 further down are separate Short columns. Each is
                ' found by its full name, so the two never share a field.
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
                ' qStockCode1 is its own column, distinct from qStockCode, and is looked up by its
                ' full name. The numeric suffixes keep every name unique, which a
                ' DataColumnCollection requires. The string indexer tries an exact match before a
                ' case-insensitive one.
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
                ' KeyInDate1 and KeyInBy1 follow the same pattern as KeyInDate and KeyInBy above.
                ' They are bound to separate columns, and the Add overload fills them at their own
                ' positions.
                Me.columnKeyInDate1 = MyBase.Columns("KeyInDate1")
                Me.columnKeyInBy1 = MyBase.Columns("KeyInBy1")
                Me.columnRebatableFlag = MyBase.Columns("RebatableFlag")
                Me.columnRebateFeeRate = MyBase.Columns("RebateFeeRate")
                Me.columnIDSource = MyBase.Columns("IDSource")
                ' qDerLink1 and qStockCode2 are further suffixed copies of names that already
                ' appear above. Each is bound to its own column, and the Add overload fills each
                ' one at its own position.
                Me.columnqDerLink1 = MyBase.Columns("qDerLink1")
                Me.columnqStockCode2 = MyBase.Columns("qStockCode2")
                Me.columnqDerType = MyBase.Columns("qDerType")
                Me.columnqCPCode = MyBase.Columns("qCPCode")
                Me.columnExchange = MyBase.Columns("Exchange")
                ' MaturityDate1 and fPriceMultiple1 are separate from MaturityDate and
                ' fPriceMultiple. Code that reads one column instead of its suffixed twin gets a
                ' different value, even though both share a type.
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
                ' The lookup uses the column name exactly as it is spelled here. Changing the
                ' spelling only in this line, without renaming the column itself, would make the
                ' lookup fail and leave the field Nothing.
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
                ' ValMethod is bound here, and ValMethod1 is bound at the very end. Like the other
                ' suffixed pairs, they are two columns that the Add overload fills at different
                ' positions.
                Me.columnValMethod = MyBase.Columns("ValMethod")
                Me.columnWTHTax = MyBase.Columns("WTHTax")
                Me.columnDrWTHTax = MyBase.Columns("DrWTHTax")
                Me.columnCrWTHTax = MyBase.Columns("CrWTHTax")
                Me.columnCshMstAccruedValuation = MyBase.Columns("CshMstAccruedValuation")
                Me.columnPreAcqFC = MyBase.Columns("PreAcqFC")
                Me.columnGLPrefix = MyBase.Columns("GLPrefix")
                Me.columnqAgentCode = MyBase.Columns("qAgentCode")
                Me.columnqUTFLink = MyBase.Columns("qUTFLink")
                ' This is the last of the 148 bindings, matching the last element of the Add
                ' overload's value array. A new column needs a field lookup here as well as an
                ' entry in that array at the same position.
                Me.columnValMethod1 = MyBase.Columns("ValMethod1")
            End Sub
            
        End Class
        
    End Class
    
End Namespace
