' Defines a typed DataTable with 60 fixed columns of Date, String, Decimal, Double, Short and
' Integer values, and one typed row class per record. InitClass creates the columns in a set order
' and applies null and length limits. InitVars re-binds the typed column fields by name to columns
' that already exist. The two Add methods put rows into the table, and the value-based one depends
' on that same column order. Clone and CreateInstance work together so a copied table keeps this
' typed class and gets its column fields re-bound. Option Strict is off, so implicit narrowing
' conversions and late binding compile in this file.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_MelbeVel
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailDataTable
            Inherits TypedTableBase(Of pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailRow)
            
            ''' <summary>
            ''' The three row events share one handler delegate type, so a single handler method
            ''' with that signature can be attached to any of them.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailRowChanged As pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailRowDeleting As pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailRowDeleted As pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row the caller built, normally taken from this table's NewRow so it already
            ''' has this schema. DataRowCollection.Add throws ArgumentException for a row that
            ''' already belongs to this table or another one. It throws NoNullAllowedException if a
            ''' column marked non-nullable in InitClass still holds DBNull. In either case the table
            ''' does not gain the row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpLorvoVexPositionMstHstSelectMVFCByAssetClassDetailRow(ByVal row As pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds a row from one argument per column and inserts it, then returns the attached
            ''' row. The arguments must come in exactly the order InitClass adds the columns. The
            ''' value parameters are plain Date, Decimal, Double, Short and Integer types, so DBNull
            ''' cannot reach those columns this way. Nothing passed for a Decimal arrives as 0, and
            ''' Nothing for a Date arrives as Date.MinValue, and both pass the non-null checks. Only
            ''' the String parameters can carry Nothing into the row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpLorvoVexPositionMstHstSelectMVFCByAssetClassDetailRow( _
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
                        ByVal qIntSector As Short,  _
                        ByVal qRank As Double,  _
                        ByVal Board As String,  _
                        ByVal CloseCycle As Integer,  _
                        ByVal LCD As Date,  _
                        ByVal NCD As Date,  _
                        ByVal BndCalc_c As Double,  _
                        ByVal ExFaceValue As Decimal,  _
                        ByVal ExPreAcq As Decimal,  _
                        ByVal KeyInDate As Date,  _
                        ByVal KeyInBy As String,  _
                        ByVal vaHedgeTagKey As String,  _
                        ByVal iMultiEvtFlag As Integer,  _
                        ByVal fPriceMultiple As Double,  _
                        ByVal fRefPrice As Double,  _
                        ByVal iDelta As Short,  _
                        ByVal qAssetClass As String,  _
                        ByVal StockName As String,  _
                        ByVal StockCurrency As String) As pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailRow
                ' NewRow returns a detached row shaped by this table's columns and filled with
                ' their defaults. The CType narrows it to the typed row class and throws
                ' InvalidCastException if the table produces any other row type. Until the Add
                ' call below, the row is not in Rows, so anyone reading the table cannot see it
                ' yet.
                Dim rowpLorvoVexPositionMstHstSelectMVFCByAssetClassDetailRow As pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailRow = CType(Me.NewRow,pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailRow)
                ' Each value's position in this array decides which column receives it, so the
                ' order must match InitClass exactly. Element 0 goes to HistoryDate, element 9
                ' (UnitFaceValue) to the tenth column, and element 59 (StockCurrency) to the last.
                ' If a parameter is inserted or reordered without the same change in InitClass,
                ' values land under the wrong columns. It can also raise a conversion error, for
                ' example when a String lands in a Decimal column.
                Dim columnValuesArray() As Object = New Object() {HistoryDate, qMasterID, qProductType, PurchaseDate, MarketValueDate, MaturityDate, qFundCode, qStockCode, ParcelID, UnitFaceValue, CostSC, CostFC, Status, BookValue, BookValue1Int, MarketValueSC, MarketValueFC, RefMarketValueFC, LastMarketValue, ExchgRate, UnrealisedGainsStock, DRGainsStock, CRGainsStock, UnrealisedGainsExchg, DRGainsExchg, CRGainsExchg, ValGains, CheckValReturn, Ratio, PriceCurr, PurchaseYTM, ValueYTM, AccruedInterest, DRAccruedInt, CRAccruedInt, AmortAccreation, DRAmortAccre, CRAmortAccre, Diminution, DRDiminution, CRDiminution, qIntSector, qRank, Board, CloseCycle, LCD, NCD, BndCalc_c, ExFaceValue, ExPreAcq, KeyInDate, KeyInBy, vaHedgeTagKey, iMultiEvtFlag, fPriceMultiple, fRefPrice, iDelta, qAssetClass, StockName, StockCurrency}
                ' Assigning ItemArray converts each element and stores it in its column in turn. A
                ' Nothing element is replaced by the column default, which is DBNull here because
                ' InitClass sets no default. A string longer than its column's MaxLength raises an
                ' exception, either from this assignment or from the Add below, and in either case
                ' the table does not gain the row. For example, a four-character qProductType
                ' fails against its limit of 3.
                rowpLorvoVexPositionMstHstSelectMVFCByAssetClassDetailRow.ItemArray = columnValuesArray
                ' Rows.Add attaches the row with state Added and raises the table's row-change
                ' notifications. This is also where the AllowDBNull rules from InitClass apply. A
                ' Nothing passed for a required String such as qFundCode therefore ends in
                ' NoNullAllowedException here, while Nothing for qAssetClass, StockName or
                ' StockCurrency is stored as DBNull.
                Me.Rows.Add(rowpLorvoVexPositionMstHstSelectMVFCByAssetClassDetailRow)
                ' The returned row is the same object now held in Rows, so edits through it change
                ' the table directly. Its state stays Added through further edits until
                ' AcceptChanges runs.
                Return rowpLorvoVexPositionMstHstSelectMVFCByAssetClassDetailRow
            End Function
            
            ''' <summary>
            ''' Copies the schema but none of the rows. DataTable.Clone creates the new object
            ''' through CreateInstance, which is why the cast to this typed class succeeds. InitVars
            ''' then points the typed column fields at the clone's own columns, so reading through
            ''' the clone's fields never touches this table's DataColumn objects.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                Dim cln As pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailDataTable = CType(MyBase.Clone,pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Overridden so that base-class operations that create a fresh table of the same kind,
            ''' such as Clone and Copy, produce this typed class instead of a plain DataTable.
            ''' Returning any other type would make the cast in Clone throw InvalidCastException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailDataTable()
            End Function
            
            ''' <summary>
            ''' Looks up each typed column field by name in the existing Columns collection and
            ''' creates no columns, so it suits a table whose columns are already present, as after
            ''' the base Clone. The string indexer of DataColumnCollection returns Nothing for a
            ''' name it cannot find. So if a column is renamed in InitClass without the matching
            ''' change here, that field is left Nothing and no error is raised at this point. The
            ''' names here must stay the same set of 60 that InitClass adds.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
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
                Me.columnqIntSector = MyBase.Columns("qIntSector")
                Me.columnqRank = MyBase.Columns("qRank")
                Me.columnBoard = MyBase.Columns("Board")
                Me.columnCloseCycle = MyBase.Columns("CloseCycle")
                Me.columnLCD = MyBase.Columns("LCD")
                Me.columnNCD = MyBase.Columns("NCD")
                Me.columnBndCalc_c = MyBase.Columns("BndCalc_c")
                Me.columnExFaceValue = MyBase.Columns("ExFaceValue")
                Me.columnExPreAcq = MyBase.Columns("ExPreAcq")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
                Me.columnvaHedgeTagKey = MyBase.Columns("vaHedgeTagKey")
                Me.columniMultiEvtFlag = MyBase.Columns("iMultiEvtFlag")
                Me.columnfPriceMultiple = MyBase.Columns("fPriceMultiple")
                Me.columnfRefPrice = MyBase.Columns("fRefPrice")
                Me.columniDelta = MyBase.Columns("iDelta")
                Me.columnqAssetClass = MyBase.Columns("qAssetClass")
                Me.columnStockName = MyBase.Columns("StockName")
                Me.columnStockCurrency = MyBase.Columns("StockCurrency")
            End Sub
            
            ''' <summary>
            ''' Creates the 60 columns and adds them in the order the value-based Add relies on,
            ''' then sets per-column limits once every column exists. Each column is built with no
            ''' expression, so it stores values instead of computing them. Each uses
            ''' MappingType.Element, so XML written from the data set puts each value in a child
            ''' element of the row element.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Adding a column whose name already exists in the collection throws
                ' DuplicateNameException, so every name added here must be distinct.
                Me.columnHistoryDate = New DataColumn("HistoryDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnHistoryDate)
                Me.columnqMasterID = New DataColumn("qMasterID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqMasterID)
                Me.columnqProductType = New DataColumn("qProductType", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqProductType)
                Me.columnPurchaseDate = New DataColumn("PurchaseDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPurchaseDate)
                Me.columnMarketValueDate = New DataColumn("MarketValueDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMarketValueDate)
                Me.columnMaturityDate = New DataColumn("MaturityDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMaturityDate)
                Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnqStockCode = New DataColumn("qStockCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnParcelID = New DataColumn("ParcelID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnParcelID)
                Me.columnUnitFaceValue = New DataColumn("UnitFaceValue", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnitFaceValue)
                Me.columnCostSC = New DataColumn("CostSC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCostSC)
                Me.columnCostFC = New DataColumn("CostFC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCostFC)
                Me.columnStatus = New DataColumn("Status", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStatus)
                Me.columnBookValue = New DataColumn("BookValue", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBookValue)
                Me.columnBookValue1Int = New DataColumn("BookValue1Int", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBookValue1Int)
                Me.columnMarketValueSC = New DataColumn("MarketValueSC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMarketValueSC)
                Me.columnMarketValueFC = New DataColumn("MarketValueFC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMarketValueFC)
                Me.columnRefMarketValueFC = New DataColumn("RefMarketValueFC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRefMarketValueFC)
                Me.columnLastMarketValue = New DataColumn("LastMarketValue", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLastMarketValue)
                ' ExchgRate and the ratio, price and yield columns are Double, while the amount
                ' columns are Decimal. In Visual Basic, mixing the two, for example multiplying a
                ' Decimal MarketValueFC by ExchgRate, gives a Double result. With Option Strict
                ' off that result converts back to Decimal implicitly when stored in a Decimal
                ' column.
                Me.columnExchgRate = New DataColumn("ExchgRate", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExchgRate)
                Me.columnUnrealisedGainsStock = New DataColumn("UnrealisedGainsStock", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnrealisedGainsStock)
                Me.columnDRGainsStock = New DataColumn("DRGainsStock", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDRGainsStock)
                Me.columnCRGainsStock = New DataColumn("CRGainsStock", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCRGainsStock)
                Me.columnUnrealisedGainsExchg = New DataColumn("UnrealisedGainsExchg", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnrealisedGainsExchg)
                Me.columnDRGainsExchg = New DataColumn("DRGainsExchg", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDRGainsExchg)
                Me.columnCRGainsExchg = New DataColumn("CRGainsExchg", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCRGainsExchg)
                Me.columnValGains = New DataColumn("ValGains", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnValGains)
                Me.columnCheckValReturn = New DataColumn("CheckValReturn", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCheckValReturn)
                Me.columnRatio = New DataColumn("Ratio", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRatio)
                Me.columnPriceCurr = New DataColumn("PriceCurr", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPriceCurr)
                Me.columnPurchaseYTM = New DataColumn("PurchaseYTM", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPurchaseYTM)
                Me.columnValueYTM = New DataColumn("ValueYTM", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnValueYTM)
                Me.columnAccruedInterest = New DataColumn("AccruedInterest", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAccruedInterest)
                Me.columnDRAccruedInt = New DataColumn("DRAccruedInt", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDRAccruedInt)
                Me.columnCRAccruedInt = New DataColumn("CRAccruedInt", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCRAccruedInt)
                Me.columnAmortAccreation = New DataColumn("AmortAccreation", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAmortAccreation)
                Me.columnDRAmortAccre = New DataColumn("DRAmortAccre", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDRAmortAccre)
                Me.columnCRAmortAccre = New DataColumn("CRAmortAccre", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCRAmortAccre)
                Me.columnDiminution = New DataColumn("Diminution", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDiminution)
                Me.columnDRDiminution = New DataColumn("DRDiminution", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDRDiminution)
                Me.columnCRDiminution = New DataColumn("CRDiminution", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCRDiminution)
                ' qIntSector and iDelta are Short, so they hold only -32768 to 32767. Passing a
                ' larger Integer to the matching Short parameter of the Add method overflows at
                ' the call site, before any row is built. CloseCycle and iMultiEvtFlag are full
                ' Integer columns.
                Me.columnqIntSector = New DataColumn("qIntSector", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqIntSector)
                Me.columnqRank = New DataColumn("qRank", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqRank)
                Me.columnBoard = New DataColumn("Board", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBoard)
                Me.columnCloseCycle = New DataColumn("CloseCycle", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCloseCycle)
                Me.columnLCD = New DataColumn("LCD", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLCD)
                Me.columnNCD = New DataColumn("NCD", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNCD)
                Me.columnBndCalc_c = New DataColumn("BndCalc_c", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBndCalc_c)
                Me.columnExFaceValue = New DataColumn("ExFaceValue", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExFaceValue)
                Me.columnExPreAcq = New DataColumn("ExPreAcq", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExPreAcq)
                Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                Me.columnvaHedgeTagKey = New DataColumn("vaHedgeTagKey", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnvaHedgeTagKey)
                Me.columniMultiEvtFlag = New DataColumn("iMultiEvtFlag", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columniMultiEvtFlag)
                Me.columnfPriceMultiple = New DataColumn("fPriceMultiple", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnfPriceMultiple)
                Me.columnfRefPrice = New DataColumn("fRefPrice", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnfRefPrice)
                Me.columniDelta = New DataColumn("iDelta", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columniDelta)
                Me.columnqAssetClass = New DataColumn("qAssetClass", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqAssetClass)
                Me.columnStockName = New DataColumn("StockName", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStockName)
                Me.columnStockCurrency = New DataColumn("StockCurrency", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStockCurrency)
                ' Every column is marked non-nullable except AccruedInterest, AmortAccreation,
                ' qAssetClass, StockName and StockCurrency, which keep the default of allowing
                ' DBNull. These flags take effect when a row is added or when a value is set on a
                ' row already in the table.
                Me.columnHistoryDate.AllowDBNull = false
                Me.columnqMasterID.AllowDBNull = false
                ' Every String column gets a MaxLength here, counted in characters. A
                ' 100-character qMasterID is accepted and a 101-character one is rejected.
                ' MaxLength only applies to String columns, and the numeric and Date columns have
                ' none.
                Me.columnqMasterID.MaxLength = 100
                Me.columnqProductType.AllowDBNull = false
                ' qProductType and StockCurrency both allow exactly 3 characters, so longer codes
                ' cannot be stored in them.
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
                Me.columnUnitFaceValue.AllowDBNull = false
                Me.columnCostSC.AllowDBNull = false
                Me.columnCostFC.AllowDBNull = false
                Me.columnStatus.AllowDBNull = false
                ' Status holds at most one character, so it can carry only a single-letter code.
                Me.columnStatus.MaxLength = 1
                Me.columnBookValue.AllowDBNull = false
                Me.columnBookValue1Int.AllowDBNull = false
                Me.columnMarketValueSC.AllowDBNull = false
                Me.columnMarketValueFC.AllowDBNull = false
                Me.columnRefMarketValueFC.AllowDBNull = false
                Me.columnLastMarketValue.AllowDBNull = false
                Me.columnExchgRate.AllowDBNull = false
                Me.columnUnrealisedGainsStock.AllowDBNull = false
                Me.columnDRGainsStock.AllowDBNull = false
                ' Each paired DR and CR string column has a 30-character limit and is required.
                ' This covers stock gains, exchange gains, accrued interest, amortisation and
                ' diminution. A row must carry both strings of every pair, even where the matching
                ' amount column is nullable, as AccruedInterest and AmortAccreation are.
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
                Me.columnqIntSector.AllowDBNull = false
                Me.columnqRank.AllowDBNull = false
                Me.columnBoard.AllowDBNull = false
                ' Board allows two characters, one of the tighter limits.
                Me.columnBoard.MaxLength = 2
                Me.columnCloseCycle.AllowDBNull = false
                Me.columnLCD.AllowDBNull = false
                Me.columnNCD.AllowDBNull = false
                Me.columnBndCalc_c.AllowDBNull = false
                Me.columnExFaceValue.AllowDBNull = false
                Me.columnExPreAcq.AllowDBNull = false
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                ' KeyInBy is required with a 20-character limit, and KeyInDate above is also
                ' required. Through the value-based Add, a Nothing KeyInBy fails on insertion,
                ' while a Nothing KeyInDate is stored as Date.MinValue.
                Me.columnKeyInBy.MaxLength = 20
                Me.columnvaHedgeTagKey.AllowDBNull = false
                Me.columnvaHedgeTagKey.MaxLength = 30
                Me.columniMultiEvtFlag.AllowDBNull = false
                Me.columnfPriceMultiple.AllowDBNull = false
                Me.columnfRefPrice.AllowDBNull = false
                Me.columniDelta.AllowDBNull = false
                ' The last three columns receive only length limits and stay nullable. qAssetClass
                ' allows 10 characters, StockName 200 and StockCurrency 3. A 201-character
                ' StockName is rejected even though a null StockName is accepted.
                Me.columnqAssetClass.MaxLength = 10
                Me.columnStockName.MaxLength = 200
                Me.columnStockCurrency.MaxLength = 3
            End Sub
            
        End Class
        
    End Class
    
End Namespace
