' Typed table access for holding rows that are read by maturity. Rows go in either as a finished
' row object or as one value per column, and they come back out through a three-part key lookup.
' Clone copies the table's schema and then calls InitVars. InitVars binds the strongly typed
' column fields to the clone's own column objects, so it has to run after any schema copy.
' CreateInstance is what lets the base Clone produce an instance of this class rather than a plain
' DataTable.
Option Strict Off
Option Explicit On

Imports System
Imports System.CodeDom.Compiler
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_ExcelReport
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class pvLorvoVexPositionMstHstGetDCIHoldingForMaturityDataTable
            Inherits TypedTableBase(Of pvLorvoVexPositionMstHstGetDCIHoldingForMaturityRow)
            
            ''' <summary>
            ''' Attaches a row that the caller has already filled. The row must come from this
            ''' table's NewRow: DataRowCollection.Add throws ArgumentException for a row that
            ''' already belongs to a table. Column constraints such as AllowDBNull and key
            ''' uniqueness are checked at this point, so a bad value throws here, not on the earlier
            ''' field assignments.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpvLorvoVexPositionMstHstGetDCIHoldingForMaturityRow(ByVal row As pvLorvoVexPositionMstHstGetDCIHoldingForMaturityRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds, fills and attaches a row in one call, taking exactly one parameter per
            ''' column. No parameter is of type Object, so none can carry DBNull.Value. To leave a
            ''' column null, create the row with NewRow, set only the fields you need, and pass it
            ''' to the Sub overload instead.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpvLorvoVexPositionMstHstGetDCIHoldingForMaturityRow( _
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
                        ByVal ValFlag As Integer,  _
                        ByVal Duration As Double,  _
                        ByVal MaturityProfit As Decimal,  _
                        ByVal StockCurrency As String,  _
                        ByVal qCPCode As String,  _
                        ByVal qCurrencyPair As String,  _
                        ByVal qDerType As String,  _
                        ByVal UnderlyingAsset As String,  _
                        ByVal DayCountBasis As Integer,  _
                        ByVal ValCode As String) As pvLorvoVexPositionMstHstGetDCIHoldingForMaturityRow
                ' NewRow returns a detached row that already has this table's schema and column
                ' defaults. The cast works only because this table produces rows of its typed row
                ' class.
                Dim rowpvLorvoVexPositionMstHstGetDCIHoldingForMaturityRow As pvLorvoVexPositionMstHstGetDCIHoldingForMaturityRow = CType(Me.NewRow,pvLorvoVexPositionMstHstGetDCIHoldingForMaturityRow)
                ' The array is positional: ItemArray writes element i into column i. For example,
                ' qMasterFlag goes to column 0, HistoryDate to column 1, qMasterID to column 2,
                ' and ValCode to the last column. Adding, removing or reordering a column means
                ' changing the parameter list, this array and the table's column order together.
                ' If they drift apart, values silently land in the wrong columns whenever the
                ' types happen to convert.
                Dim columnValuesArray() As Object = New Object() {qMasterFlag, HistoryDate, qMasterID, qProductType, PurchaseDate, MarketValueDate, MaturityDate, qFundCode, qStockCode, ParcelID, UnitFaceValue, CostSC, CostFC, DevCostFC, Status, BookValue, BookValue1Int, MarketValueSC, MarketValueFC, RefMarketValueFC, LastMarketValue, ExchgRate, UnrealisedGainsStock, DRGainsStock, CRGainsStock, UnrealisedGainsExchg, DRGainsExchg, CRGainsExchg, ValGains, CheckValReturn, Ratio, PriceCurr, PurchaseYTM, ValueYTM, AccruedInterest, DRAccruedInt, CRAccruedInt, AmortAccreation, DRAmortAccre, CRAmortAccre, Diminution, DRDiminution, CRDiminution, qBankAccNo, qIntSector, qRank, Board, CloseCycle, LCD, NCD, BndCalc_c, ExFaceValue, ExPreAcq, ExPreAcqSC, PreAcqSC, TestValue, vaHedgeTagKey, iMultiEvtFlag, fPriceMultiple, fRefPrice, iDelta, ValFlag, Duration, MaturityProfit, StockCurrency, qCPCode, qCurrencyPair, qDerType, UnderlyingAsset, DayCountBasis, ValCode}
                ' Each value is converted to its column's DataType as it is assigned. An
                ' incompatible value throws, and an array longer than the column collection throws
                ' ArgumentException. Because this assignment happens before the Add below, a
                ' failure here leaves the table untouched.
                rowpvLorvoVexPositionMstHstGetDCIHoldingForMaturityRow.ItemArray = columnValuesArray
                ' The row joins the table only after all values are in place, so uniqueness and
                ' null checks see the complete row. If qMasterFlag, HistoryDate and qMasterID form
                ' the primary key, a second row with the same three values throws
                ' ConstraintException here.
                Me.Rows.Add(rowpvLorvoVexPositionMstHstGetDCIHoldingForMaturityRow)
                ' The returned row is already attached with RowState Added. Later edits through it
                ' stay part of that pending insert and do not create a separate modification.
                Return rowpvLorvoVexPositionMstHstGetDCIHoldingForMaturityRow
            End Function
            
            ''' <summary>
            ''' Looks a row up by the three values in the order qMasterFlag, HistoryDate, qMasterID.
            ''' This order must match the order of the table's primary key columns.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqMasterFlagHistoryDateqMasterID(ByVal qMasterFlag As Integer, ByVal HistoryDate As Date, ByVal qMasterID As String) As pvLorvoVexPositionMstHstGetDCIHoldingForMaturityRow
                ' Rows.Find returns Nothing when no row matches. It throws
                ' MissingPrimaryKeyException if the table has no primary key, and the number of
                ' values must equal the number of key columns. For example, a call with (1,
                ' someDate, "A1") searches for the key {1, someDate, "A1"} and matches only a row
                ' whose three values equal those exactly, including the time part of the date.
                Return CType(Me.Rows.Find(New Object() {qMasterFlag, HistoryDate, qMasterID}),pvLorvoVexPositionMstHstGetDCIHoldingForMaturityRow)
            End Function
            
            ''' <summary>
            ''' Copies the structure of the table but not its rows. The result keeps the typed
            ''' class, so callers can use the typed accessors on it straight away.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone creates the new table through CreateInstance and then copies the
                ' columns and constraints into it. That is why the downcast to this typed class
                ' succeeds.
                Dim cln As pvLorvoVexPositionMstHstGetDCIHoldingForMaturityDataTable = CType(MyBase.Clone,pvLorvoVexPositionMstHstGetDCIHoldingForMaturityDataTable)
                ' Rebinds the typed column fields to the clone's own DataColumn objects. Without
                ' this call, the clone's typed accessors would not refer to its own columns, and
                ' code that reads through those fields would fail or touch the wrong table.
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Called by the base class whenever it needs a fresh table of the same kind, for
            ''' example inside Clone. Returning the typed class here keeps the cast in Clone valid.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' The new instance is returned empty. The base class fills in the schema after
                ' this method returns.
                Return New pvLorvoVexPositionMstHstGetDCIHoldingForMaturityDataTable()
            End Function
            
            ''' <summary>
            ''' Looks up every column by name and caches it in a typed field. It must run after the
            ''' columns exist, such as after a clone or schema copy. Otherwise the fields keep
            ''' references to columns of another table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' DataColumnCollection returns Nothing for an unknown name rather than throwing. A
                ' renamed or missing column therefore leaves its field Nothing, and the fault
                ' appears only later, when that field is used.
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
                Me.columnValFlag = MyBase.Columns("ValFlag")
                Me.columnDuration = MyBase.Columns("Duration")
                Me.columnMaturityProfit = MyBase.Columns("MaturityProfit")
                Me.columnStockCurrency = MyBase.Columns("StockCurrency")
                Me.columnqCPCode = MyBase.Columns("qCPCode")
                Me.columnqCurrencyPair = MyBase.Columns("qCurrencyPair")
                Me.columnqDerType = MyBase.Columns("qDerType")
                Me.columnUnderlyingAsset = MyBase.Columns("UnderlyingAsset")
                Me.columnDayCountBasis = MyBase.Columns("DayCountBasis")
                ' Any new column needs all four of these to line up: a field, a line here, a
                ' parameter in the add function, and an array slot at the same position as its
                ' ordinal.
                Me.columnValCode = MyBase.Columns("ValCode")
            End Sub
            
        End Class
        
    End Class
    
End Namespace
