' Defines the typed table that holds cash-holding selection rows inside the DsProGenBo dataset,
' and gives it typed ways to add rows and to copy its schema. Rows enter either as a finished row
' object or as a flat list of values that is turned into a new row and appended in one call. Clone
' and CreateInstance work together so that a schema copy comes back as this same typed table.
' InitVars then rebinds every cached column field to the copy's own columns by name. Any code that
' reads through those cached fields depends on InitVars having run against the current set of
' column objects.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Namespace RS_GarleNo
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class pvLorvoVexPositionMstHstGetCashHoldingSelectDataTable
            Inherits TypedTableBase(Of pvLorvoVexPositionMstHstGetCashHoldingSelectRow)
            
            
            
            ''' <summary>
            ''' Appends a row the caller has already built, such as one from this table's NewRow
            ''' filled in field by field. Use this path when some columns must stay DBNull. The
            ''' value-list overload below takes non-nullable Date, Decimal, Double, Short and
            ''' Integer parameters, so it can never leave those columns null.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpvLorvoVexPositionMstHstGetCashHoldingSelectRow(ByVal row As pvLorvoVexPositionMstHstGetCashHoldingSelectRow)
                ' Rows.Add throws if the row already belongs to a table, if it was created from
                ' another table's schema, or if its values break a constraint on this table. The
                ' row is attached only when all of these checks pass.
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds and appends a row from one argument per column, placed by position rather
            ''' than matched by name. Adding, removing or reordering a column therefore needs the
            ''' same change here and in the array below, or values land in the wrong columns or fail
            ''' conversion.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
                ' NewRow creates a detached row that carries this table's schema and column
                ' defaults, and the cast expects the table's typed row class. The row is not part
                ' of Rows until the Add further down.
                Dim rowpvLorvoVexPositionMstHstGetCashHoldingSelectRow As pvLorvoVexPositionMstHstGetCashHoldingSelectRow = CType(Me.NewRow,pvLorvoVexPositionMstHstGetCashHoldingSelectRow)
                ' Arguments are boxed into the array in exactly the parameter order. For example,
                ' HistoryDate, the second argument, becomes element 1 and so fills the second
                ' column. Date and numeric arguments always carry a real value, so a column such
                ' as MaturityDate is always set here, even when the caller has no date to give.
                Dim columnValuesArray() As Object = New Object() {qMasterFlag, HistoryDate, qMasterID, qProductType, PurchaseDate, MarketValueDate, MaturityDate, qFundCode, qStockCode, ParcelID, UnitFaceValue, CostSC, CostFC, DevCostFC, Status, BookValue, BookValue1Int, MarketValueSC, MarketValueFC, RefMarketValueFC, LastMarketValue, ExchgRate, UnrealisedGainsStock, DRGainsStock, CRGainsStock, UnrealisedGainsExchg, DRGainsExchg, CRGainsExchg, ValGains, CheckValReturn, Ratio, PriceCurr, PurchaseYTM, ValueYTM, AccruedInterest, DRAccruedInt, CRAccruedInt, AmortAccreation, DRAmortAccre, CRAmortAccre, Diminution, DRDiminution, CRDiminution, qBankAccNo, qIntSector, qRank, Board, CloseCycle, LCD, NCD, BndCalc_c, ExFaceValue, ExPreAcq, ExPreAcqSC, PreAcqSC, TestValue, vaHedgeTagKey, iMultiEvtFlag, fPriceMultiple, fRefPrice, iDelta, KeyInDate, KeyInBy, Expr1, qEqtLink, qBndLink, qCshLink, qDerLink, ISINCode, qAssetClass, StockName, Description, Expr2, IssuedSize, qIssuerCode, qKLSESector, Expr3, qAssetAccType, StockCurrency, qCountryID, Inactive, StockCycle, LowCostMV, ListedFlag, IslamicFlag, Expr4, Expr5, Expr6, qCPCode, qCshType, ForeignBnk, Basis, CshMstAccruedValuation}
                ' Assigning ItemArray writes the elements into the columns in column order in one
                ' operation. A value the column cannot convert raises an exception here, before
                ' the row is attached, so a failed call leaves the table's rows unchanged.
                rowpvLorvoVexPositionMstHstGetCashHoldingSelectRow.ItemArray = columnValuesArray
                ' Adding only after all values are set means that any key or unique constraint the
                ' table has is checked against the finished row, not against defaults.
                Me.Rows.Add(rowpvLorvoVexPositionMstHstGetCashHoldingSelectRow)
                ' The returned instance is the same row that now sits in Rows, so later edits made
                ' through it change the table's data directly.
                Return rowpvLorvoVexPositionMstHstGetCashHoldingSelectRow
            End Function
            
            ''' <summary>
            ''' Returns a copy of the schema without rows. The base Clone copies columns and
            ''' constraints and obtains the new empty instance through CreateInstance.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The cast succeeds because CreateInstance below returns this class. If that
                ' override were removed, the base would produce a plain DataTable and this cast
                ' would throw.
                Dim cln As pvLorvoVexPositionMstHstGetCashHoldingSelectDataTable = CType(MyBase.Clone,pvLorvoVexPositionMstHstGetCashHoldingSelectDataTable)
                ' The clone's columns are new objects, so the cached column fields must be looked
                ' up again on the clone. Without this call, the clone's fields would not be bound
                ' to its own columns.
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' The base class calls this whenever it needs a fresh empty table of the same
                ' type, as Clone does above. Copies therefore keep the typed class instead of
                ' becoming a plain DataTable.
                Return New pvLorvoVexPositionMstHstGetCashHoldingSelectDataTable()
            End Function
            
            ''' <summary>
            ''' Stores each column object from Columns into its typed field by name, so typed
            ''' members can reach a column without a name lookup on every access. It must run
            ''' whenever the column objects are replaced, as after Clone. It does not create
            ''' columns, so they must already exist when it is called.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Columns(name) returns Nothing instead of throwing when no column has that name.
                ' A renamed or missing column is therefore not reported here: the field simply
                ' stays Nothing, and the failure appears later, at the first use of that field.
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
                ' Unlike the positional array in the value-list overload, these assignments bind
                ' by name. Their order mirrors the parameter list only for readability and could
                ' change without effect.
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
                ' Names such as Expr1 are used exactly as spelled. The lookup tries an exact match
                ' first and then falls back to a case-insensitive one. A change in spelling on
                ' only one side breaks the binding silently, while a change in case alone does
                ' not.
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
                ' This lookup matches the last parameter and the last array element of the
                ' value-list overload. Keeping the three lists in the same order lets them be
                ' checked against each other line by line.
                Me.columnCshMstAccruedValuation = MyBase.Columns("CshMstAccruedValuation")
            End Sub
            
        End Class
        
    End Class
    
End Namespace
