' Defines part of a strongly typed DataTable, nested in a typed DataSet, whose rows carry many
' columns, including fund, stock, cost, market value, gains, accrual and issuer fields. Callers
' add rows in one of two ways: they pass in a row that is already built, or they pass one value
' per column and the table builds the row itself. Clone depends on CreateInstance to make an
' object of this class, and then on InitVars to point the cached column fields at the clone's own
' columns. InitVars must run whenever a table's Columns collection has been filled by something
' other than this class's own setup.
Option Strict Off
Option Explicit On

Namespace RS_CashService
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class pvLorvoVexPositionMstHstGetCashHoldingSelectDataTable
            Inherits Global.System.Data.TypedTableBase(Of pvLorvoVexPositionMstHstGetCashHoldingSelectRow)
            
            ''' <summary>
            ''' Deleting and Deleted use the same typed handler type, so subscribers get the
            ''' strongly typed row instead of a plain DataRow.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event pvLorvoVexPositionMstHstGetCashHoldingSelectRowDeleting As pvLorvoVexPositionMstHstGetCashHoldingSelectRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event pvLorvoVexPositionMstHstGetCashHoldingSelectRowDeleted As pvLorvoVexPositionMstHstGetCashHoldingSelectRowChangeEventHandler
            
            ''' <summary>
            ''' Attaches a row the caller has already built. The row should come from this table's
            ''' NewRow and must not be attached anywhere yet.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overloads Sub AddpvLorvoVexPositionMstHstGetCashHoldingSelectRow(ByVal row As pvLorvoVexPositionMstHstGetCashHoldingSelectRow)
                ' Rows.Add throws ArgumentException if the row belongs to another table or is
                ' already in this collection. Any constraints on the table's columns are checked
                ' at this point too.
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds and appends a row from one argument per column. It returns the new row so
            ''' callers can keep a reference without searching Rows.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overloads Function AddpvLorvoVexPositionMstHstGetCashHoldingSelectRow(ByVal qMasterFlag As Integer, ByVal HistoryDate As Date, ByVal qMasterID As String, ByVal qProductType As String, ByVal PurchaseDate As Date, ByVal MarketValueDate As Date, ByVal MaturityDate As Date, ByVal qFundCode As String, ByVal qStockCode As String, ByVal ParcelID As String, ByVal UnitFaceValue As Decimal, ByVal CostSC As Decimal, ByVal CostFC As Decimal, ByVal DevCostFC As Decimal, ByVal Status As String, ByVal BookValue As Decimal, ByVal BookValue1Int As Decimal, ByVal MarketValueSC As Decimal, ByVal MarketValueFC As Decimal, ByVal RefMarketValueFC As Decimal, ByVal LastMarketValue As Decimal, ByVal ExchgRate As Double, ByVal UnrealisedGainsStock As Decimal, ByVal DRGainsStock As String, ByVal CRGainsStock As String, ByVal UnrealisedGainsExchg As Decimal, ByVal DRGainsExchg As String, ByVal CRGainsExchg As String, ByVal ValGains As Decimal, ByVal CheckValReturn As Double, ByVal Ratio As Double, ByVal PriceCurr As Double, ByVal PurchaseYTM As Double, ByVal ValueYTM As Double, ByVal AccruedInterest As Decimal, ByVal DRAccruedInt As String, ByVal CRAccruedInt As String, ByVal AmortAccreation As Decimal, ByVal DRAmortAccre As String, ByVal CRAmortAccre As String, ByVal Diminution As Decimal, ByVal DRDiminution As String, ByVal CRDiminution As String, ByVal qBankAccNo As String, ByVal qIntSector As Short, ByVal qRank As Double, ByVal Board As String, ByVal CloseCycle As Integer, ByVal LCD As Date, ByVal NCD As Date, ByVal BndCalc_c As Double, ByVal ExFaceValue As Decimal, ByVal ExPreAcq As Decimal, ByVal ExPreAcqSC As Decimal, ByVal PreAcqSC As Decimal, ByVal TestValue As Decimal, ByVal vaHedgeTagKey As String, ByVal iMultiEvtFlag As Integer, ByVal fPriceMultiple As Double, ByVal fRefPrice As Double, ByVal iDelta As Short, ByVal KeyInDate As Date, ByVal KeyInBy As String, ByVal Expr1 As String, ByVal qEqtLink As String, ByVal qBndLink As String, ByVal qCshLink As String, ByVal qDerLink As String, ByVal ISINCode As String, ByVal qAssetClass As String, ByVal StockName As String, ByVal Description As String, ByVal Expr2 As String, ByVal IssuedSize As Double, ByVal qIssuerCode As String, ByVal qKLSESector As Short, ByVal Expr3 As Short, ByVal qAssetAccType As String, ByVal StockCurrency As String, ByVal qCountryID As String, ByVal Inactive As Short, ByVal StockCycle As Integer, ByVal LowCostMV As Integer, ByVal ListedFlag As Short, ByVal IslamicFlag As Short, ByVal Expr4 As Date, ByVal Expr5 As String, ByVal Expr6 As String, ByVal qCPCode As String, ByVal qCshType As String, ByVal ForeignBnk As Short, ByVal Basis As Integer, ByVal CshMstAccruedValuation As Integer) As pvLorvoVexPositionMstHstGetCashHoldingSelectRow
                ' NewRow creates a detached row that has this table's schema and default values.
                ' The CType is needed because NewRow is declared as DataRow, and it succeeds only
                ' if the table creates rows of the typed row class.
                Dim rowpvLorvoVexPositionMstHstGetCashHoldingSelectRow As pvLorvoVexPositionMstHstGetCashHoldingSelectRow = CType(Me.NewRow,pvLorvoVexPositionMstHstGetCashHoldingSelectRow)
                ' Position is what links each value to its column. ItemArray assigns by column
                ' ordinal, so the array order must match the order in which the columns sit in the
                ' table. For example, qMasterFlag goes to ordinal 0, HistoryDate to 1 and
                ' qMasterID to 2. If two neighbouring parameters of convertible types are swapped,
                ' the values land in the wrong columns and no error is raised.
                Dim columnValuesArray() As Object = New Object() {qMasterFlag, HistoryDate, qMasterID, qProductType, PurchaseDate, MarketValueDate, MaturityDate, qFundCode, qStockCode, ParcelID, UnitFaceValue, CostSC, CostFC, DevCostFC, Status, BookValue, BookValue1Int, MarketValueSC, MarketValueFC, RefMarketValueFC, LastMarketValue, ExchgRate, UnrealisedGainsStock, DRGainsStock, CRGainsStock, UnrealisedGainsExchg, DRGainsExchg, CRGainsExchg, ValGains, CheckValReturn, Ratio, PriceCurr, PurchaseYTM, ValueYTM, AccruedInterest, DRAccruedInt, CRAccruedInt, AmortAccreation, DRAmortAccre, CRAmortAccre, Diminution, DRDiminution, CRDiminution, qBankAccNo, qIntSector, qRank, Board, CloseCycle, LCD, NCD, BndCalc_c, ExFaceValue, ExPreAcq, ExPreAcqSC, PreAcqSC, TestValue, vaHedgeTagKey, iMultiEvtFlag, fPriceMultiple, fRefPrice, iDelta, KeyInDate, KeyInBy, Expr1, qEqtLink, qBndLink, qCshLink, qDerLink, ISINCode, qAssetClass, StockName, Description, Expr2, IssuedSize, qIssuerCode, qKLSESector, Expr3, qAssetAccType, StockCurrency, qCountryID, Inactive, StockCycle, LowCostMV, ListedFlag, IslamicFlag, Expr4, Expr5, Expr6, qCPCode, qCshType, ForeignBnk, Basis, CshMstAccruedValuation}
                ' Each value is converted to its column's DataType as it is assigned, and a value
                ' that cannot be converted raises an exception. Because this happens before
                ' Rows.Add, a failure here leaves the table's row collection unchanged.
                rowpvLorvoVexPositionMstHstGetCashHoldingSelectRow.ItemArray = columnValuesArray
                ' The row is attached with RowState Added and stays a pending insert until
                ' AcceptChanges is called.
                Me.Rows.Add(rowpvLorvoVexPositionMstHstGetCashHoldingSelectRow)
                Return rowpvLorvoVexPositionMstHstGetCashHoldingSelectRow
            End Function
            
            ''' <summary>
            ''' Produces a table with the same schema, meaning columns and constraints, but with no
            ''' rows.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone gets its new object from CreateInstance, which is why the result
                ' is this typed class and the cast succeeds.
                Dim cln As pvLorvoVexPositionMstHstGetCashHoldingSelectDataTable = CType(MyBase.Clone,pvLorvoVexPositionMstHstGetCashHoldingSelectDataTable)
                ' The base copy fills the clone's Columns collection but not this class's cached
                ' column fields. InitVars binds those fields by name. Without this call, typed
                ' column accessors on the clone would return Nothing.
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Factory that base DataTable operations use when they need a new table of the same
            ''' kind, such as Clone and Copy. If it returned a plain DataTable, the cast in Clone
            ''' would throw InvalidCastException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New pvLorvoVexPositionMstHstGetCashHoldingSelectDataTable()
            End Function
            
            ''' <summary>
            ''' Looks up each column by name and caches it in a field, so typed code can reach a
            ''' column without a string lookup every time. The string indexer of
            ''' DataColumnCollection returns Nothing for an unknown name. A renamed or missing
            ''' column therefore leaves its field as Nothing instead of throwing here, and the fault
            ''' only appears when that field is first used.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Friend Sub InitVars()
                ' The lookup tries an exact-case match first and falls back to a case-insensitive
                ' match only when that match is unique. A table holding two columns whose names
                ' differ only in case would therefore make the fallback ambiguous.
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
                ' LCD and NCD are bound in the same way as the date columns above. Their fields
                ' depend only on the names matching, not on the column's position.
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
                ' Expr1 through Expr6 are bound by their literal names. Renaming any of them in
                ' the table's columns without changing the string here leaves that field as
                ' Nothing.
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
                ' Adding a column to this table takes four matching changes: a field; a binding
                ' line here; a parameter in the row-building Add overload at the column's ordinal
                ' position; and that value at the same index in columnValuesArray. If any of the
                ' four is missed, values end up in the wrong column or a column field stays
                ' unbound.
                Me.columnCshMstAccruedValuation = MyBase.Columns("CshMstAccruedValuation")
            End Sub
            
        End Class
        
    End Class
    
End Namespace
