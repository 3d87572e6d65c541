' Part of a strongly typed DataSet table whose rows describe holdings, with cost, market value,
' gain, accrual and posting-code columns. Callers either build a row themselves and hand it to the
' first Add overload, or pass every column value to the second, which fills a fresh row by
' position and attaches it. Clone and CreateInstance let DataTable copying produce this derived
' type, and InitVars then re-binds the cached column fields. Those fields are only correct after
' InitVars has run against the table's current Columns collection, so any path that builds or
' copies the schema must call it before typed access is used.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace RS_ExcelReport
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class pvLorvoVexPositionMstHstGetCashHoldingSelectDataTable
            Inherits Global.System.Data.TypedTableBase(Of pvLorvoVexPositionMstHstGetCashHoldingSelectRow)
            
            ''' <summary>
            ''' Raised while a row of this table is being deleted. The handler runs before the
            ''' deletion takes effect, so the row's current values can still be read.
            ''' </summary>
            ''' <summary>
            ''' Raised once the deletion has taken effect. If the row was already committed it is
            ''' now in the Deleted state, and reading its current values throws
            ''' DeletedRowInaccessibleException, so handlers should read only original values.
            ''' </summary>
            ''' <summary>
            ''' Adds a row built elsewhere, usually from NewRow. Rows.Add throws if the row already
            ''' belongs to this or another table. Its constraint checks run here, and a failure
            ''' leaves the row unattached.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpvLorvoVexPositionMstHstGetCashHoldingSelectRow(ByVal row As pvLorvoVexPositionMstHstGetCashHoldingSelectRow)
                ' Once added, the row's RowState is Added, and it stays that way until
                ' AcceptChanges is called on the row, table or DataSet. Until then a data adapter
                ' would treat it as an insert.
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Every column must be supplied here, and the Date, Decimal, Double, Short and Integer
            ''' parameters are non-nullable value types, so this overload cannot store DBNull in
            ''' those columns. A caller that needs an empty value must instead use NewRow, set the
            ''' fields individually, and pass the row to the single-argument overload.
            ''' DebuggerNonUserCode on this and the following members makes the debugger step over
            ''' them.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpvLorvoVexPositionMstHstGetCashHoldingSelectRow( _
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
                        ByVal Expr1 As String,  _
                        ByVal qEqtLink As String,  _
                        ByVal qBndLink As String,  _
                        ByVal qCshLink As String,  _
                        ByVal qDerLink As String,  _
                        ByVal ISINCode As String,  _
                        ByVal qAssetClass As String,  _
                        ByVal StockName As String,  _
                        ByVal Description As String,  _
                        ByVal Expr2 As String,  _
                        ByVal IssuedSize As Double,  _
                        ByVal qIssuerCode As String,  _
                        ByVal qKLSESector As Short,  _
                        ByVal Expr3 As Short,  _
                        ByVal qAssetAccType As String,  _
                        ByVal StockCurrency As String,  _
                        ByVal qCountryID As String,  _
                        ByVal Inactive As Short,  _
                        ByVal StockCycle As Integer,  _
                        ByVal LowCostMV As Integer,  _
                        ByVal ListedFlag As Short,  _
                        ByVal IslamicFlag As Short,  _
                        ByVal Expr4 As Date,  _
                        ByVal Expr5 As String,  _
                        ByVal Expr6 As String,  _
                        ByVal qCPCode As String,  _
                        ByVal qCshType As String,  _
                        ByVal ForeignBnk As Short,  _
                        ByVal Basis As Integer,  _
                        ByVal CshMstAccruedValuation As Integer) As pvLorvoVexPositionMstHstGetCashHoldingSelectRow
                ' NewRow gives a detached row that already has this table's schema and column
                ' defaults. The CType cast assumes the table produces rows of the typed row class;
                ' if it did not, the cast would throw InvalidCastException before any value is
                ' set.
                Dim rowpvLorvoVexPositionMstHstGetCashHoldingSelectRow As pvLorvoVexPositionMstHstGetCashHoldingSelectRow = CType(Me.NewRow,pvLorvoVexPositionMstHstGetCashHoldingSelectRow)
                ' The array is positional, so its order must match the order of the table's
                ' Columns collection exactly. For example, ExchgRate is the 22nd entry (index 21),
                ' so it is stored in Columns(21). That lines up with columnExchgRate only if the
                ' schema defines ExchgRate as the 22nd column. If a parameter is reordered here or
                ' a column is moved in the schema, values can silently land in the wrong column,
                ' or fail type conversion when the types differ.
                Dim columnValuesArray() As Object = New Object() {qMasterFlag, HistoryDate, qMasterID, qProductType, PurchaseDate, MarketValueDate, MaturityDate, qFundCode, qStockCode, ParcelID, UnitFaceValue, CostSC, CostFC, DevCostFC, Status, BookValue, BookValue1Int, MarketValueSC, MarketValueFC, RefMarketValueFC, LastMarketValue, ExchgRate, UnrealisedGainsStock, DRGainsStock, CRGainsStock, UnrealisedGainsExchg, DRGainsExchg, CRGainsExchg, ValGains, CheckValReturn, Ratio, PriceCurr, PurchaseYTM, ValueYTM, AccruedInterest, DRAccruedInt, CRAccruedInt, AmortAccreation, DRAmortAccre, CRAmortAccre, Diminution, DRDiminution, CRDiminution, qBankAccNo, qIntSector, qRank, Board, CloseCycle, LCD, NCD, BndCalc_c, ExFaceValue, ExPreAcq, ExPreAcqSC, PreAcqSC, TestValue, vaHedgeTagKey, iMultiEvtFlag, fPriceMultiple, fRefPrice, iDelta, KeyInDate, KeyInBy, Expr1, qEqtLink, qBndLink, qCshLink, qDerLink, ISINCode, qAssetClass, StockName, Description, Expr2, IssuedSize, qIssuerCode, qKLSESector, Expr3, qAssetAccType, StockCurrency, qCountryID, Inactive, StockCycle, LowCostMV, ListedFlag, IslamicFlag, Expr4, Expr5, Expr6, qCPCode, qCshType, ForeignBnk, Basis, CshMstAccruedValuation}
                ' Assigning ItemArray writes all values in one step. An array longer than the
                ' column count throws ArgumentException. A value that cannot be converted to its
                ' column's DataType throws, leaving the row detached. A Nothing entry, possible
                ' here only for the String parameters, means no value was given, so that column
                ' keeps its default.
                rowpvLorvoVexPositionMstHstGetCashHoldingSelectRow.ItemArray = columnValuesArray
                ' Attaching happens only after every value is in place, so unique and other
                ' constraints are checked against the complete row. If a check fails, the row
                ' stays detached and is not returned.
                Me.Rows.Add(rowpvLorvoVexPositionMstHstGetCashHoldingSelectRow)
                ' The same typed row is returned so the caller can keep working with it, for
                ' example to read back defaults or set it as a parent, without searching Rows.
                Return rowpvLorvoVexPositionMstHstGetCashHoldingSelectRow
            End Function
            
            ''' <summary>
            ''' Clone copies structure only: columns, constraints and expressions, but no rows.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' Base Clone gets its empty instance from CreateInstance, which is overridden
                ' below, so the object really is this derived type and the CType cast succeeds.
                Dim cln As pvLorvoVexPositionMstHstGetCashHoldingSelectDataTable = CType(MyBase.Clone,pvLorvoVexPositionMstHstGetCashHoldingSelectDataTable)
                ' The clone's columns are added by the base copy after its constructor has run.
                ' InitVars re-reads them by name so that the typed column fields and row accessors
                ' on the copy use the copy's own DataColumn objects.
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' DataTable calls CreateInstance whenever it needs a new, empty table of the same
            ''' kind, as in Clone and Copy. Returning the derived type here keeps those copies typed
            ''' rather than plain DataTables.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New pvLorvoVexPositionMstHstGetCashHoldingSelectDataTable()
            End Function
            
            ''' <summary>
            ''' Friend so that the enclosing DataSet and this table can re-bind the fields whenever
            ''' the Columns collection has been filled or replaced, as Clone does above.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Each lookup is by column name, not position, so this binding does not depend on
                ' column order the way the positional Add overload does. DataColumnCollection's
                ' string indexer returns Nothing for a name it cannot find, so a renamed or
                ' missing column leaves its field as Nothing rather than failing here. The error
                ' then shows up later, in whichever accessor first uses that field.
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
                ' Expr1 through Expr6 are bound by the same exact-name rule as every other column,
                ' so the schema must keep those literal names for their fields to resolve.
                Me.columnExpr1 = MyBase.Columns("Expr1")
                Me.columnqEqtLink = MyBase.Columns("qEqtLink")
                Me.columnqBndLink = MyBase.Columns("qBndLink")
                Me.columnqCshLink = MyBase.Columns("qCshLink")
                Me.columnqDerLink = MyBase.Columns("qDerLink")
                Me.columnISINCode = MyBase.Columns("ISINCode")
                Me.columnqAssetClass = MyBase.Columns("qAssetClass")
                Me.columnStockName = MyBase.Columns("StockName")
                Me.columnDescription = MyBase.Columns("Description")
                Me.columnExpr2 = MyBase.Columns("Expr2")
                Me.columnIssuedSize = MyBase.Columns("IssuedSize")
                Me.columnqIssuerCode = MyBase.Columns("qIssuerCode")
                ' The qKLSESector and Expr3 columns are both declared Short in the Add overload.
                ' The field bound here must match the column whose name is exactly qKLSESector.
                Me.columnqKLSESector = MyBase.Columns("qKLSESector")
                Me.columnExpr3 = MyBase.Columns("Expr3")
                Me.columnqAssetAccType = MyBase.Columns("qAssetAccType")
                Me.columnStockCurrency = MyBase.Columns("StockCurrency")
                Me.columnqCountryID = MyBase.Columns("qCountryID")
                Me.columnInactive = MyBase.Columns("Inactive")
                Me.columnStockCycle = MyBase.Columns("StockCycle")
                Me.columnLowCostMV = MyBase.Columns("LowCostMV")
                Me.columnListedFlag = MyBase.Columns("ListedFlag")
                Me.columnIslamicFlag = MyBase.Columns("IslamicFlag")
                Me.columnExpr4 = MyBase.Columns("Expr4")
                Me.columnExpr5 = MyBase.Columns("Expr5")
                Me.columnExpr6 = MyBase.Columns("Expr6")
                Me.columnqCPCode = MyBase.Columns("qCPCode")
                Me.columnqCshType = MyBase.Columns("qCshType")
                Me.columnForeignBnk = MyBase.Columns("ForeignBnk")
                Me.columnBasis = MyBase.Columns("Basis")
                ' This must stay the last assignment only if new columns are appended. Order here
                ' has no effect on binding, but a column added to the schema needs both a line
                ' here and a parameter in the matching position of the Add overload. Without the
                ' line here, its typed field stays Nothing.
                Me.columnCshMstAccruedValuation = MyBase.Columns("CshMstAccruedValuation")
            End Sub
            
        End Class
        
    End Class
    
End Namespace
