' Defines a typed ADO.NET table nested in the DsProGenBo DataSet, keyed by the three columns
' qMasterFlag, HistoryDate and qMasterID. InitClass builds the 73 columns and their rules, and
' InitVars binds the cached column fields to those columns by name. The Add method fills a new row
' by position in that same column order, and the primary key set up in InitClass is what the
' FindBy method relies on through Rows.Find. Clone and CreateInstance keep copies of the table
' typed. NewRowFromBuilder and GetRowType make the base table produce the typed row class, and
' OnRowChanged relays each change to a typed event.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace RS_UnitPricing
    
    Partial Public Class DsProGenBo
        Inherits System.Data.DataSet
        
        Partial Public Class pvLorvoVexPositionMstHstGetFWDHoldingForMaturityDataTable
            Inherits System.Data.TypedTableBase(Of pvLorvoVexPositionMstHstGetFWDHoldingForMaturityRow)
            
            ''' <summary>
            ''' Builds, fills and attaches a row in one call. The 73 parameters must stay in exactly
            ''' the order the columns are created in InitClass, because values are assigned by
            ''' position, not by name. Swapping CostSC and CostFC in the array would silently store
            ''' each amount in the other's column, since both are Decimal and nothing would
            ''' complain. A string over its MaxLength, a Nothing for a required string column, or a
            ''' key triple already present makes the call throw, and the row is not kept.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Function AddpvLorvoVexPositionMstHstGetFWDHoldingForMaturityRow(ByVal qMasterFlag As Integer, ByVal HistoryDate As Date, ByVal qMasterID As String, ByVal qProductType As String, ByVal PurchaseDate As Date, ByVal MarketValueDate As Date, ByVal MaturityDate As Date, ByVal qFundCode As String, ByVal qStockCode As String, ByVal ParcelID As String, ByVal UnitFaceValue As Decimal, ByVal CostSC As Decimal, ByVal CostFC As Decimal, ByVal DevCostFC As Decimal, ByVal Status As String, ByVal BookValue As Decimal, ByVal BookValue1Int As Decimal, ByVal MarketValueSC As Decimal, ByVal MarketValueFC As Decimal, ByVal RefMarketValueFC As Decimal, ByVal LastMarketValue As Decimal, ByVal ExchgRate As Double, ByVal UnrealisedGainsStock As Decimal, ByVal DRGainsStock As String, ByVal CRGainsStock As String, ByVal UnrealisedGainsExchg As Decimal, ByVal DRGainsExchg As String, ByVal CRGainsExchg As String, ByVal ValGains As Decimal, ByVal CheckValReturn As Double, ByVal Ratio As Double, ByVal PriceCurr As Double, ByVal PurchaseYTM As Double, ByVal ValueYTM As Double, ByVal AccruedInterest As Decimal, ByVal DRAccruedInt As String, ByVal CRAccruedInt As String, ByVal AmortAccreation As Decimal, ByVal DRAmortAccre As String, ByVal CRAmortAccre As String, ByVal Diminution As Decimal, ByVal DRDiminution As String, ByVal CRDiminution As String, ByVal qBankAccNo As String, ByVal qIntSector As Short, ByVal qRank As Double, ByVal Board As String, ByVal CloseCycle As Integer, ByVal LCD As Date, ByVal NCD As Date, ByVal BndCalc_c As Double, ByVal ExFaceValue As Decimal, ByVal ExPreAcq As Decimal, ByVal ExPreAcqSC As Decimal, ByVal PreAcqSC As Decimal, ByVal TestValue As Decimal, ByVal vaHedgeTagKey As String, ByVal iMultiEvtFlag As Integer, ByVal fPriceMultiple As Double, ByVal fRefPrice As Double, ByVal iDelta As Short, ByVal ValFlag As Integer, ByVal Duration As Double, ByVal MaturityProfit As Decimal, ByVal StockCurrency As String, ByVal qCPCode As String, ByVal qCurrencyPair As String, ByVal qDerType As String, ByVal FixingPrice As Double, ByVal iCalcMethod As Short, ByVal ValCode As String, ByVal ReferenceNo As String, ByVal qVoucherID As String) As pvLorvoVexPositionMstHstGetFWDHoldingForMaturityRow
                ' NewRow returns the typed row only because NewRowFromBuilder below creates it.
                ' The row is still detached here, which is what lets the read-only columns accept
                ' values in the next steps.
                Dim rowpvLorvoVexPositionMstHstGetFWDHoldingForMaturityRow As pvLorvoVexPositionMstHstGetFWDHoldingForMaturityRow = CType(Me.NewRow,pvLorvoVexPositionMstHstGetFWDHoldingForMaturityRow)
                ' The array order mirrors the column order. The Date, Decimal, Double, Short and
                ' Integer parameters already match their column types, so each value is stored as
                ' passed.
                Dim columnValuesArray() As Object = New Object() {qMasterFlag, HistoryDate, qMasterID, qProductType, PurchaseDate, MarketValueDate, MaturityDate, qFundCode, qStockCode, ParcelID, UnitFaceValue, CostSC, CostFC, DevCostFC, Status, BookValue, BookValue1Int, MarketValueSC, MarketValueFC, RefMarketValueFC, LastMarketValue, ExchgRate, UnrealisedGainsStock, DRGainsStock, CRGainsStock, UnrealisedGainsExchg, DRGainsExchg, CRGainsExchg, ValGains, CheckValReturn, Ratio, PriceCurr, PurchaseYTM, ValueYTM, AccruedInterest, DRAccruedInt, CRAccruedInt, AmortAccreation, DRAmortAccre, CRAmortAccre, Diminution, DRDiminution, CRDiminution, qBankAccNo, qIntSector, qRank, Board, CloseCycle, LCD, NCD, BndCalc_c, ExFaceValue, ExPreAcq, ExPreAcqSC, PreAcqSC, TestValue, vaHedgeTagKey, iMultiEvtFlag, fPriceMultiple, fRefPrice, iDelta, ValFlag, Duration, MaturityProfit, StockCurrency, qCPCode, qCurrencyPair, qDerType, FixingPrice, iCalcMethod, ValCode, ReferenceNo, qVoucherID}
                ' Setting ItemArray writes every column at once. Read-only columns such as
                ' qCurrencyPair and qVoucherID can be filled here only because the row has not yet
                ' been added to the table.
                rowpvLorvoVexPositionMstHstGetFWDHoldingForMaturityRow.ItemArray = columnValuesArray
                ' Adding applies the primary key and the non-null rules. A second row with
                ' qMasterFlag 1, the same HistoryDate and the same qMasterID "A" as an existing
                ' row raises a ConstraintException and leaves the table unchanged.
                Me.Rows.Add(rowpvLorvoVexPositionMstHstGetFWDHoldingForMaturityRow)
                ' The returned object is the row now held in Rows, so later edits made through it
                ' change the table's data directly.
                Return rowpvLorvoVexPositionMstHstGetFWDHoldingForMaturityRow
            End Function
            
            ''' <summary>
            ''' Looks up one row by the primary key declared in InitClass. The three values must be
            ''' given in the key's column order: flag, date, then master ID. Find returns Nothing
            ''' when no row matches, and CType passes that through, so callers must test the result
            ''' before using it. HistoryDate is matched on its full Date value, so a date carrying a
            ''' time of day will not find a row stored with the same day at midnight.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Function FindByqMasterFlagHistoryDateqMasterID(ByVal qMasterFlag As Integer, ByVal HistoryDate As Date, ByVal qMasterID As String) As pvLorvoVexPositionMstHstGetFWDHoldingForMaturityRow
                ' Rows.Find works only because the table has a primary key. qMasterID, the string
                ' part of the key, is compared under the table's CaseSensitive setting.
                Return CType(Me.Rows.Find(New Object() {qMasterFlag, HistoryDate, qMasterID}),pvLorvoVexPositionMstHstGetFWDHoldingForMaturityRow)
            End Function
            
            ''' <summary>
            ''' Produces an empty table with the same schema and no rows. MyBase.Clone copies the
            ''' columns and constraints into a fresh instance obtained from CreateInstance, which is
            ''' why the cast to this class succeeds.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overrides Function Clone() As System.Data.DataTable
                Dim cln As pvLorvoVexPositionMstHstGetFWDHoldingForMaturityDataTable = CType(MyBase.Clone,pvLorvoVexPositionMstHstGetFWDHoldingForMaturityDataTable)
                ' Re-points the copy's cached column fields at the copy's own columns by name.
                ' Without this step, the clone's column fields would not be bound to the columns
                ' it actually contains.
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' The base DataTable's Clone and Copy call this to create their empty instance.
            ''' Returning the typed class here is what keeps the CType in Clone valid, since a plain
            ''' DataTable would fail that cast.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function CreateInstance() As System.Data.DataTable
                Return New pvLorvoVexPositionMstHstGetFWDHoldingForMaturityDataTable()
            End Function
            
            ''' <summary>
            ''' Re-reads every cached column field from the Columns collection by name, so it must
            ''' run only after the columns exist, as it does after Clone. Each name must match the
            ''' one given in InitClass exactly. An unknown name makes the collection return Nothing,
            ''' leaving that field Nothing with no error raised here.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Friend Sub InitVars()
                ' The three key columns are bound first, in the same order they have in the key
                ' constraint and in FindBy's arguments.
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
                Me.columnFixingPrice = MyBase.Columns("FixingPrice")
                Me.columniCalcMethod = MyBase.Columns("iCalcMethod")
                Me.columnValCode = MyBase.Columns("ValCode")
                Me.columnReferenceNo = MyBase.Columns("ReferenceNo")
                ' qVoucherID is the last column. A new column has to be bound here as well as
                ' created in InitClass and added, in the same position, to the Add method.
                Me.columnqVoucherID = MyBase.Columns("qVoucherID")
            End Sub
            
            ''' <summary>
            ''' This builds every column, in the order that
            ''' AddpvLorvoVexPositionMstHstGetFWDHoldingForMaturityRow relies on. It then adds the key
            ''' constraint and sets the null, length and read-only rules. Inserting, removing or
            ''' reordering a column here requires the same change in the Add method's parameters and
            ''' array.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Private Sub InitClass()
                ' Each column is created with no expression (the Nothing argument) and with
                ' MappingType.Element. Each one therefore stores values rather than computing
                ' them, and is written as a child element when the table is serialised to XML.
                Me.columnqMasterFlag = New System.Data.DataColumn("qMasterFlag", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqMasterFlag)
                ' HistoryDate is the second key column. VB's Date is System.DateTime, so key
                ' comparisons include the time part.
                Me.columnHistoryDate = New System.Data.DataColumn("HistoryDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnHistoryDate)
                ' qMasterID is the only string column in the key and the last of its three parts.
                Me.columnqMasterID = New System.Data.DataColumn("qMasterID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqMasterID)
                Me.columnqProductType = New System.Data.DataColumn("qProductType", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqProductType)
                Me.columnPurchaseDate = New System.Data.DataColumn("PurchaseDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPurchaseDate)
                Me.columnMarketValueDate = New System.Data.DataColumn("MarketValueDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMarketValueDate)
                Me.columnMaturityDate = New System.Data.DataColumn("MaturityDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMaturityDate)
                Me.columnqFundCode = New System.Data.DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnqStockCode = New System.Data.DataColumn("qStockCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnParcelID = New System.Data.DataColumn("ParcelID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnParcelID)
                Me.columnUnitFaceValue = New System.Data.DataColumn("UnitFaceValue", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnitFaceValue)
                Me.columnCostSC = New System.Data.DataColumn("CostSC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCostSC)
                Me.columnCostFC = New System.Data.DataColumn("CostFC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCostFC)
                Me.columnDevCostFC = New System.Data.DataColumn("DevCostFC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDevCostFC)
                Me.columnStatus = New System.Data.DataColumn("Status", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStatus)
                Me.columnBookValue = New System.Data.DataColumn("BookValue", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBookValue)
                Me.columnBookValue1Int = New System.Data.DataColumn("BookValue1Int", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBookValue1Int)
                Me.columnMarketValueSC = New System.Data.DataColumn("MarketValueSC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMarketValueSC)
                Me.columnMarketValueFC = New System.Data.DataColumn("MarketValueFC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMarketValueFC)
                Me.columnRefMarketValueFC = New System.Data.DataColumn("RefMarketValueFC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRefMarketValueFC)
                Me.columnLastMarketValue = New System.Data.DataColumn("LastMarketValue", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLastMarketValue)
                ' ExchgRate and the other Double columns hold binary floating point, unlike the
                ' Decimal columns, which keep exact decimal digits. A value such as 0.1 may not
                ' compare exactly after arithmetic in a Double column.
                Me.columnExchgRate = New System.Data.DataColumn("ExchgRate", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExchgRate)
                Me.columnUnrealisedGainsStock = New System.Data.DataColumn("UnrealisedGainsStock", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnrealisedGainsStock)
                Me.columnDRGainsStock = New System.Data.DataColumn("DRGainsStock", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDRGainsStock)
                Me.columnCRGainsStock = New System.Data.DataColumn("CRGainsStock", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCRGainsStock)
                Me.columnUnrealisedGainsExchg = New System.Data.DataColumn("UnrealisedGainsExchg", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnrealisedGainsExchg)
                Me.columnDRGainsExchg = New System.Data.DataColumn("DRGainsExchg", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDRGainsExchg)
                Me.columnCRGainsExchg = New System.Data.DataColumn("CRGainsExchg", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCRGainsExchg)
                Me.columnValGains = New System.Data.DataColumn("ValGains", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnValGains)
                Me.columnCheckValReturn = New System.Data.DataColumn("CheckValReturn", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCheckValReturn)
                Me.columnRatio = New System.Data.DataColumn("Ratio", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRatio)
                Me.columnPriceCurr = New System.Data.DataColumn("PriceCurr", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPriceCurr)
                Me.columnPurchaseYTM = New System.Data.DataColumn("PurchaseYTM", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPurchaseYTM)
                Me.columnValueYTM = New System.Data.DataColumn("ValueYTM", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnValueYTM)
                Me.columnAccruedInterest = New System.Data.DataColumn("AccruedInterest", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAccruedInterest)
                Me.columnDRAccruedInt = New System.Data.DataColumn("DRAccruedInt", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDRAccruedInt)
                Me.columnCRAccruedInt = New System.Data.DataColumn("CRAccruedInt", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCRAccruedInt)
                Me.columnAmortAccreation = New System.Data.DataColumn("AmortAccreation", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAmortAccreation)
                Me.columnDRAmortAccre = New System.Data.DataColumn("DRAmortAccre", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDRAmortAccre)
                Me.columnCRAmortAccre = New System.Data.DataColumn("CRAmortAccre", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCRAmortAccre)
                Me.columnDiminution = New System.Data.DataColumn("Diminution", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDiminution)
                Me.columnDRDiminution = New System.Data.DataColumn("DRDiminution", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDRDiminution)
                Me.columnCRDiminution = New System.Data.DataColumn("CRDiminution", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCRDiminution)
                Me.columnqBankAccNo = New System.Data.DataColumn("qBankAccNo", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqBankAccNo)
                ' qIntSector, iDelta and iCalcMethod are Short columns. Values outside -32768 to
                ' 32767 cannot be stored in them.
                Me.columnqIntSector = New System.Data.DataColumn("qIntSector", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqIntSector)
                Me.columnqRank = New System.Data.DataColumn("qRank", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqRank)
                Me.columnBoard = New System.Data.DataColumn("Board", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBoard)
                Me.columnCloseCycle = New System.Data.DataColumn("CloseCycle", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCloseCycle)
                Me.columnLCD = New System.Data.DataColumn("LCD", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLCD)
                Me.columnNCD = New System.Data.DataColumn("NCD", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNCD)
                Me.columnBndCalc_c = New System.Data.DataColumn("BndCalc_c", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBndCalc_c)
                Me.columnExFaceValue = New System.Data.DataColumn("ExFaceValue", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExFaceValue)
                Me.columnExPreAcq = New System.Data.DataColumn("ExPreAcq", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExPreAcq)
                Me.columnExPreAcqSC = New System.Data.DataColumn("ExPreAcqSC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExPreAcqSC)
                Me.columnPreAcqSC = New System.Data.DataColumn("PreAcqSC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPreAcqSC)
                Me.columnTestValue = New System.Data.DataColumn("TestValue", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTestValue)
                Me.columnvaHedgeTagKey = New System.Data.DataColumn("vaHedgeTagKey", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnvaHedgeTagKey)
                Me.columniMultiEvtFlag = New System.Data.DataColumn("iMultiEvtFlag", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columniMultiEvtFlag)
                Me.columnfPriceMultiple = New System.Data.DataColumn("fPriceMultiple", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnfPriceMultiple)
                Me.columnfRefPrice = New System.Data.DataColumn("fRefPrice", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnfRefPrice)
                Me.columniDelta = New System.Data.DataColumn("iDelta", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columniDelta)
                Me.columnValFlag = New System.Data.DataColumn("ValFlag", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnValFlag)
                Me.columnDuration = New System.Data.DataColumn("Duration", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDuration)
                Me.columnMaturityProfit = New System.Data.DataColumn("MaturityProfit", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMaturityProfit)
                Me.columnStockCurrency = New System.Data.DataColumn("StockCurrency", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStockCurrency)
                Me.columnqCPCode = New System.Data.DataColumn("qCPCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCPCode)
                Me.columnqCurrencyPair = New System.Data.DataColumn("qCurrencyPair", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCurrencyPair)
                Me.columnqDerType = New System.Data.DataColumn("qDerType", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqDerType)
                Me.columnFixingPrice = New System.Data.DataColumn("FixingPrice", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFixingPrice)
                Me.columniCalcMethod = New System.Data.DataColumn("iCalcMethod", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columniCalcMethod)
                Me.columnValCode = New System.Data.DataColumn("ValCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnValCode)
                Me.columnReferenceNo = New System.Data.DataColumn("ReferenceNo", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnReferenceNo)
                Me.columnqVoucherID = New System.Data.DataColumn("qVoucherID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqVoucherID)
                ' The final true argument makes this constraint the table's primary key as well as
                ' a uniqueness rule, and Rows.Find in FindBy depends on that. Becoming the key
                ' also makes its three columns non-nullable, which the next three settings
                ' restate.
                Me.Constraints.Add(New System.Data.UniqueConstraint("Constraint1", New System.Data.DataColumn() {Me.columnqMasterFlag, Me.columnHistoryDate, Me.columnqMasterID}, true))
                Me.columnqMasterFlag.AllowDBNull = false
                Me.columnHistoryDate.AllowDBNull = false
                Me.columnqMasterID.AllowDBNull = false
                ' MaxLength counts characters. A qMasterID of 101 characters is refused when
                ' stored.
                Me.columnqMasterID.MaxLength = 100
                Me.columnqProductType.AllowDBNull = false
                ' qProductType allows at most three characters: "ABC" fits, while "ABCD" is
                ' rejected.
                Me.columnqProductType.MaxLength = 3
                Me.columnPurchaseDate.AllowDBNull = false
                Me.columnMarketValueDate.AllowDBNull = false
                Me.columnMaturityDate.AllowDBNull = false
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.MaxLength = 15
                Me.columnqStockCode.AllowDBNull = false
                Me.columnqStockCode.MaxLength = 50
                Me.columnParcelID.AllowDBNull = false
                Me.columnParcelID.MaxLength = 50
                ' From UnitFaceValue through MaturityProfit, every numeric and date column is
                ' marked required, except AccruedInterest and AmortAccreation. A row missing any
                ' of the required ones cannot be added.
                Me.columnUnitFaceValue.AllowDBNull = false
                Me.columnCostSC.AllowDBNull = false
                Me.columnCostFC.AllowDBNull = false
                Me.columnDevCostFC.AllowDBNull = false
                Me.columnStatus.AllowDBNull = false
                ' Status holds a single character, so any longer code is refused.
                Me.columnStatus.MaxLength = 1
                Me.columnBookValue.AllowDBNull = false
                Me.columnBookValue1Int.AllowDBNull = false
                Me.columnMarketValueSC.AllowDBNull = false
                Me.columnMarketValueFC.AllowDBNull = false
                Me.columnRefMarketValueFC.AllowDBNull = false
                Me.columnLastMarketValue.AllowDBNull = false
                Me.columnExchgRate.AllowDBNull = false
                Me.columnUnrealisedGainsStock.AllowDBNull = false
                ' Every DR and CR string column shares the same rule: required and at most 30
                ' characters.
                Me.columnDRGainsStock.AllowDBNull = false
                Me.columnDRGainsStock.MaxLength = 30
                Me.columnCRGainsStock.AllowDBNull = false
                Me.columnCRGainsStock.MaxLength = 30
                Me.columnUnrealisedGainsExchg.AllowDBNull = false
                Me.columnDRGainsExchg.AllowDBNull = false
                Me.columnDRGainsExchg.MaxLength = 30
                Me.columnCRGainsExchg.AllowDBNull = false
                Me.columnCRGainsExchg.MaxLength = 30
                Me.columnValGains.AllowDBNull = false
                Me.columnCheckValReturn.AllowDBNull = false
                Me.columnRatio.AllowDBNull = false
                Me.columnPriceCurr.AllowDBNull = false
                Me.columnPurchaseYTM.AllowDBNull = false
                Me.columnValueYTM.AllowDBNull = false
                ' AccruedInterest, above, gets no AllowDBNull setting, and neither does
                ' AmortAccreation. Both can therefore hold DBNull, although the Add method cannot
                ' put DBNull into them because its parameters for them are Decimal.
                Me.columnDRAccruedInt.AllowDBNull = false
                Me.columnDRAccruedInt.MaxLength = 30
                Me.columnCRAccruedInt.AllowDBNull = false
                Me.columnCRAccruedInt.MaxLength = 30
                Me.columnDRAmortAccre.AllowDBNull = false
                Me.columnDRAmortAccre.MaxLength = 30
                Me.columnCRAmortAccre.AllowDBNull = false
                Me.columnCRAmortAccre.MaxLength = 30
                Me.columnDiminution.AllowDBNull = false
                Me.columnDRDiminution.AllowDBNull = false
                Me.columnDRDiminution.MaxLength = 30
                Me.columnCRDiminution.AllowDBNull = false
                Me.columnCRDiminution.MaxLength = 30
                ' qBankAccNo is required and limited to 20 characters.
                Me.columnqBankAccNo.AllowDBNull = false
                Me.columnqBankAccNo.MaxLength = 20
                Me.columnqIntSector.AllowDBNull = false
                Me.columnqRank.AllowDBNull = false
                Me.columnBoard.AllowDBNull = false
                ' Board is limited to two characters.
                Me.columnBoard.MaxLength = 2
                Me.columnCloseCycle.AllowDBNull = false
                Me.columnLCD.AllowDBNull = false
                Me.columnNCD.AllowDBNull = false
                Me.columnBndCalc_c.AllowDBNull = false
                Me.columnExFaceValue.AllowDBNull = false
                Me.columnExPreAcq.AllowDBNull = false
                Me.columnExPreAcqSC.AllowDBNull = false
                Me.columnPreAcqSC.AllowDBNull = false
                Me.columnTestValue.AllowDBNull = false
                ' vaHedgeTagKey follows the same required, 30-character rule as the DR and CR
                ' columns.
                Me.columnvaHedgeTagKey.AllowDBNull = false
                Me.columnvaHedgeTagKey.MaxLength = 30
                Me.columniMultiEvtFlag.AllowDBNull = false
                Me.columnfPriceMultiple.AllowDBNull = false
                Me.columnfRefPrice.AllowDBNull = false
                Me.columniDelta.AllowDBNull = false
                Me.columnValFlag.AllowDBNull = false
                Me.columnDuration.AllowDBNull = false
                Me.columnMaturityProfit.AllowDBNull = false
                ' From StockCurrency onward, none of the nine columns is marked required, so all
                ' of them can hold DBNull. Only length and read-only rules are set for them, and
                ' iCalcMethod gets no rule at all.
                Me.columnStockCurrency.MaxLength = 3
                Me.columnqCPCode.MaxLength = 20
                ' Read-only columns can be filled only while a row is detached, as the Add method
                ' does. Assigning to qCurrencyPair on a row already in the table throws a
                ' ReadOnlyException. The same applies to FixingPrice, ValCode, ReferenceNo and
                ' qVoucherID.
                Me.columnqCurrencyPair.ReadOnly = true
                Me.columnqCurrencyPair.MaxLength = 7
                Me.columnqDerType.MaxLength = 3
                ' FixingPrice is read-only but has no length rule, because it is a Double rather
                ' than a string.
                Me.columnFixingPrice.ReadOnly = true
                Me.columnValCode.ReadOnly = true
                Me.columnValCode.MaxLength = 50
                Me.columnReferenceNo.ReadOnly = true
                Me.columnReferenceNo.MaxLength = 20
                Me.columnqVoucherID.ReadOnly = true
                Me.columnqVoucherID.MaxLength = 100
            End Sub
            
            ''' <summary>
            ''' Returns a typed row that has the table's schema but is not yet in the table. The
            ''' caller must set every required column, for example qMasterFlag and HistoryDate,
            ''' before calling Rows.Add. Otherwise those columns are still DBNull and adding throws
            ''' a NoNullAllowedException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Function NewpvLorvoVexPositionMstHstGetFWDHoldingForMaturityRow() As pvLorvoVexPositionMstHstGetFWDHoldingForMaturityRow
                ' NewRow goes through NewRowFromBuilder, so this cast does not fail.
                Return CType(Me.NewRow,pvLorvoVexPositionMstHstGetFWDHoldingForMaturityRow)
            End Function
            
            ''' <summary>
            ''' The base NewRow calls this with a builder, so every row the table creates is of the
            ''' typed row class. Without this override, the casts in the Add and New methods would
            ''' fail.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
                Return New pvLorvoVexPositionMstHstGetFWDHoldingForMaturityRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base table which row class to use when it allocates row arrays. This lets
            ''' arrays returned by methods such as Select be cast to the typed row class.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(pvLorvoVexPositionMstHstGetFWDHoldingForMaturityRow)
            End Function
            
            ''' <summary>
            ''' Runs after each committed change to a row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
                ' Calling the base first lets ordinary RowChanged handlers run before the typed
                ' event is raised.
                MyBase.OnRowChanged(e)
                ' This reads the event's backing field, which is Nothing while no handler is
                ' attached. In that case no event-args object is built at all.
                If (Not (Me.pvLorvoVexPositionMstHstGetFWDHoldingForMaturityRowChangedEvent) Is Nothing) Then
                    ' The row is cast to the typed row class, and e.Action, such as Add, Change or
                    ' Delete, is passed through unchanged.
                    RaiseEvent pvLorvoVexPositionMstHstGetFWDHoldingForMaturityRowChanged(Me, New pvLorvoVexPositionMstHstGetFWDHoldingForMaturityRowChangeEvent(CType(e.Row,pvLorvoVexPositionMstHstGetFWDHoldingForMaturityRow), e.Action))
                End If
            End Sub
            
        End Class
        
    End Class
    
End Namespace
