' Defines part of a strongly typed DataSet table that holds position history rows, each with
' dates, codes, costs, market values, gains, accruals and tax amounts. Rows enter the table either
' as a prebuilt typed row or from one value per column, which the second Add method packs into an
' array, assigns through ItemArray and appends to Rows. Each column is also held in a field that
' InitVars fills by looking the column up by name, and those fields must be refreshed whenever a
' new table object receives its schema. Clone relies on CreateInstance to get an empty object of
' this same class, then calls InitVars so the copy's fields refer to its own columns rather than
' the source's. Two deletion events are declared with the table's own row change delegate.
Option Strict Off
Option Explicit On

Namespace RS_RadarPortFolio
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class v_LorvoVexPositionMstHstDataTable
            Inherits Global.System.Data.TypedTableBase(Of v_LorvoVexPositionMstHstRow)
            
            ''' <summary>
            ''' Handlers must match the table-specific row change delegate rather than the general
            ''' DataRowChangeEventHandler, so code that listens for this table's deletions has to be
            ''' written against that delegate type.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event v_LorvoVexPositionMstHstRowDeleting As v_LorvoVexPositionMstHstRowChangeEventHandler
            
            ''' <summary>
            ''' Declared alongside the Deleting event with the same delegate type, but the two are
            ''' separate events, so a listener subscribed to one is not notified through the other.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event v_LorvoVexPositionMstHstRowDeleted As v_LorvoVexPositionMstHstRowChangeEventHandler
            
            ''' <summary>
            ''' Appends a row the caller has already built, normally by calling NewRow on this same
            ''' table and filling its fields. DataRowCollection.Add rejects Nothing, a row already
            ''' in this table and a row that belongs to a different table. It also checks the
            ''' table's constraints, so a duplicate key or a null in a non-nullable column fails
            ''' here. This overload is the way to store DBNull in Date or numeric columns, which the
            ''' other overload cannot express.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overloads Sub Addv_LorvoVexPositionMstHstRow(ByVal row As v_LorvoVexPositionMstHstRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds and appends a row from one argument per column in a single call, then returns
            ''' the new row so the caller can keep working with it. Every Date, Decimal, Double,
            ''' Short and Integer parameter is a value type, so a row made this way always holds a
            ''' real value rather than DBNull in those columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overloads Function Addv_LorvoVexPositionMstHstRow( _
                        ByVal HistoryDate As Date,  _
                        ByVal qMasterID As String,  _
                        ByVal qProductType As String,  _
                        ByVal PurchaseDate As Date,  _
                        ByVal MarketValueDate As Date,  _
                        ByVal MaturityDate As Date,  _
                        ByVal qFundCode As String,  _
                        ByVal qStockCode As String,  _
                        ByVal StockName As String,  _
                        ByVal ParcelID As String,  _
                        ByVal UnitFaceValue As Decimal,  _
                        ByVal CostSC As Decimal,  _
                        ByVal CostFC As Decimal,  _
                        ByVal Status As String,  _
                        ByVal BookValue As Decimal,  _
                        ByVal BookValue1Int As Decimal,  _
                        ByVal MarketValueSC As Decimal,  _
                        ByVal MarketValueFC As Decimal,  _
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
                        ByVal KeyInDate As Date,  _
                        ByVal KeyInBy As String,  _
                        ByVal FundName As String,  _
                        ByVal KLSESectorName As String,  _
                        ByVal PlaceFlag As Short,  _
                        ByVal StockCurrency As String,  _
                        ByVal qAssetClass As String,  _
                        ByVal SpecialValuation As Short,  _
                        ByVal UTFlag As Short,  _
                        ByVal Description As String,  _
                        ByVal qManagerCode As String,  _
                        ByVal IssuedSize As Double,  _
                        ByVal CshTypeDesc As String,  _
                        ByVal Inactive As Short,  _
                        ByVal qCountryID As String,  _
                        ByVal CloseCycle As Integer,  _
                        ByVal RefMarketValueFC As Decimal,  _
                        ByVal FG1 As String,  _
                        ByVal qCPCode As String,  _
                        ByVal CPName As String,  _
                        ByVal ValuationMethod As Integer,  _
                        ByVal qMasterFlag As Integer,  _
                        ByVal iMultiEvtFlag As Integer,  _
                        ByVal fPriceMultiple As Double,  _
                        ByVal fRefPrice As Double,  _
                        ByVal iDelta As Short,  _
                        ByVal vaHedgeTagKey As String,  _
                        ByVal qBankAccNo As String,  _
                        ByVal TestValue As Decimal,  _
                        ByVal qIssuerCode As String,  _
                        ByVal qIssuerGrpCode As String,  _
                        ByVal ISINCode As String,  _
                        ByVal UnGnL As Decimal,  _
                        ByVal AmortYTM As Double,  _
                        ByVal AccIntFx As Decimal,  _
                        ByVal DrAccIntFx As String,  _
                        ByVal CrAccIntFx As String,  _
                        ByVal AmortAccreFX As Decimal,  _
                        ByVal DrAmortAccreFX As String,  _
                        ByVal CrAmortAccreFX As String,  _
                        ByVal WTHTax As Decimal,  _
                        ByVal DrWTHTax As String,  _
                        ByVal CrWTHTax As String,  _
                        ByVal AmortAccreationSC As Decimal,  _
                        ByVal AccruedInterestSC As Decimal) As v_LorvoVexPositionMstHstRow
                ' NewRow gives a detached row of this table with the column defaults filled in.
                ' The CType assumes the table produces rows of the typed row class and would throw
                ' InvalidCastException otherwise.
                Dim rowv_LorvoVexPositionMstHstRow As v_LorvoVexPositionMstHstRow = CType(Me.NewRow,v_LorvoVexPositionMstHstRow)
                ' ItemArray assigns by position, so this array order must match the order of the
                ' table's Columns collection: HistoryDate lands in column 0, qMasterID in column 1
                ' and AccruedInterestSC in the last column. Adding, removing or reordering a
                ' column without changing both this list and the parameter list shifts every later
                ' value into the wrong column, or fails when a value cannot convert to that
                ' column's type.
                Dim columnValuesArray() As Object = New Object() {HistoryDate, qMasterID, qProductType, PurchaseDate, MarketValueDate, MaturityDate, qFundCode, qStockCode, StockName, ParcelID, UnitFaceValue, CostSC, CostFC, Status, BookValue, BookValue1Int, MarketValueSC, MarketValueFC, LastMarketValue, ExchgRate, UnrealisedGainsStock, DRGainsStock, CRGainsStock, UnrealisedGainsExchg, DRGainsExchg, CRGainsExchg, ValGains, CheckValReturn, Ratio, PriceCurr, PurchaseYTM, ValueYTM, AccruedInterest, DRAccruedInt, CRAccruedInt, AmortAccreation, DRAmortAccre, CRAmortAccre, Diminution, DRDiminution, CRDiminution, qIntSector, qRank, Board, KeyInDate, KeyInBy, FundName, KLSESectorName, PlaceFlag, StockCurrency, qAssetClass, SpecialValuation, UTFlag, Description, qManagerCode, IssuedSize, CshTypeDesc, Inactive, qCountryID, CloseCycle, RefMarketValueFC, FG1, qCPCode, CPName, ValuationMethod, qMasterFlag, iMultiEvtFlag, fPriceMultiple, fRefPrice, iDelta, vaHedgeTagKey, qBankAccNo, TestValue, qIssuerCode, qIssuerGrpCode, ISINCode, UnGnL, AmortYTM, AccIntFx, DrAccIntFx, CrAccIntFx, AmortAccreFX, DrAmortAccreFX, CrAmortAccreFX, WTHTax, DrWTHTax, CrWTHTax, AmortAccreationSC, AccruedInterestSC}
                ' The ItemArray setter converts each entry to its column's DataType and throws
                ' ArgumentException if the array is longer than the column count, so a mismatch
                ' surfaces here, before the row joins the table.
                rowv_LorvoVexPositionMstHstRow.ItemArray = columnValuesArray
                ' Constraint checks run during this Add; if one fails, the row stays detached and
                ' the exception reaches the caller. On success the row's RowState is Added until
                ' AcceptChanges is called.
                Me.Rows.Add(rowv_LorvoVexPositionMstHstRow)
                Return rowv_LorvoVexPositionMstHstRow
            End Function
            
            ''' <summary>
            ''' Returns an empty table with the same schema as this one but none of its rows, typed
            ''' as this class underneath the DataTable return type.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone builds the copy through CreateInstance below and copies the
                ' column definitions into it. Without the InitVars call, the copy's column fields
                ' would not be bound to the copy's own DataColumn objects, and typed access on the
                ' clone would read the wrong columns or fail.
                Dim cln As v_LorvoVexPositionMstHstDataTable = CType(MyBase.Clone,v_LorvoVexPositionMstHstDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' DataTable calls this when it needs a fresh empty table, as in Clone. Returning this
            ''' class rather than a plain DataTable is what lets the CType in Clone succeed.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New v_LorvoVexPositionMstHstDataTable()
            End Function
            
            ''' <summary>
            ''' Binds each column field to the column of the same name in this table's Columns
            ''' collection, so it must run after the columns exist, whether they came from Clone,
            ''' schema loading or other setup. It creates no columns and changes no data, so calling
            ''' it again only rebinds the fields.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Friend Sub InitVars()
                ' The string indexer of DataColumnCollection returns Nothing when no column has
                ' the name. A renamed or missing column therefore leaves its field Nothing, and
                ' the failure appears later as a NullReferenceException wherever that field is
                ' used, not here.
                Me.columnHistoryDate = MyBase.Columns("HistoryDate")
                Me.columnqMasterID = MyBase.Columns("qMasterID")
                Me.columnqProductType = MyBase.Columns("qProductType")
                Me.columnPurchaseDate = MyBase.Columns("PurchaseDate")
                Me.columnMarketValueDate = MyBase.Columns("MarketValueDate")
                Me.columnMaturityDate = MyBase.Columns("MaturityDate")
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnqStockCode = MyBase.Columns("qStockCode")
                Me.columnStockName = MyBase.Columns("StockName")
                Me.columnParcelID = MyBase.Columns("ParcelID")
                Me.columnUnitFaceValue = MyBase.Columns("UnitFaceValue")
                Me.columnCostSC = MyBase.Columns("CostSC")
                Me.columnCostFC = MyBase.Columns("CostFC")
                Me.columnStatus = MyBase.Columns("Status")
                Me.columnBookValue = MyBase.Columns("BookValue")
                Me.columnBookValue1Int = MyBase.Columns("BookValue1Int")
                Me.columnMarketValueSC = MyBase.Columns("MarketValueSC")
                Me.columnMarketValueFC = MyBase.Columns("MarketValueFC")
                Me.columnLastMarketValue = MyBase.Columns("LastMarketValue")
                ' Each lookup is independent, so the order of these assignments does not matter. A
                ' new column needs its own line here, a parameter in the Add overload and a slot
                ' at the matching position in columnValuesArray.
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
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
                Me.columnFundName = MyBase.Columns("FundName")
                Me.columnKLSESectorName = MyBase.Columns("KLSESectorName")
                Me.columnPlaceFlag = MyBase.Columns("PlaceFlag")
                Me.columnStockCurrency = MyBase.Columns("StockCurrency")
                Me.columnqAssetClass = MyBase.Columns("qAssetClass")
                Me.columnSpecialValuation = MyBase.Columns("SpecialValuation")
                Me.columnUTFlag = MyBase.Columns("UTFlag")
                Me.columnDescription = MyBase.Columns("Description")
                Me.columnqManagerCode = MyBase.Columns("qManagerCode")
                Me.columnIssuedSize = MyBase.Columns("IssuedSize")
                Me.columnCshTypeDesc = MyBase.Columns("CshTypeDesc")
                Me.columnInactive = MyBase.Columns("Inactive")
                Me.columnqCountryID = MyBase.Columns("qCountryID")
                Me.columnCloseCycle = MyBase.Columns("CloseCycle")
                Me.columnRefMarketValueFC = MyBase.Columns("RefMarketValueFC")
                Me.columnFG1 = MyBase.Columns("FG1")
                Me.columnqCPCode = MyBase.Columns("qCPCode")
                Me.columnCPName = MyBase.Columns("CPName")
                Me.columnValuationMethod = MyBase.Columns("ValuationMethod")
                Me.columnqMasterFlag = MyBase.Columns("qMasterFlag")
                Me.columniMultiEvtFlag = MyBase.Columns("iMultiEvtFlag")
                Me.columnfPriceMultiple = MyBase.Columns("fPriceMultiple")
                Me.columnfRefPrice = MyBase.Columns("fRefPrice")
                Me.columniDelta = MyBase.Columns("iDelta")
                Me.columnvaHedgeTagKey = MyBase.Columns("vaHedgeTagKey")
                Me.columnqBankAccNo = MyBase.Columns("qBankAccNo")
                Me.columnTestValue = MyBase.Columns("TestValue")
                Me.columnqIssuerCode = MyBase.Columns("qIssuerCode")
                Me.columnqIssuerGrpCode = MyBase.Columns("qIssuerGrpCode")
                Me.columnISINCode = MyBase.Columns("ISINCode")
                Me.columnUnGnL = MyBase.Columns("UnGnL")
                Me.columnAmortYTM = MyBase.Columns("AmortYTM")
                Me.columnAccIntFx = MyBase.Columns("AccIntFx")
                Me.columnDrAccIntFx = MyBase.Columns("DrAccIntFx")
                Me.columnCrAccIntFx = MyBase.Columns("CrAccIntFx")
                Me.columnAmortAccreFX = MyBase.Columns("AmortAccreFX")
                Me.columnDrAmortAccreFX = MyBase.Columns("DrAmortAccreFX")
                Me.columnCrAmortAccreFX = MyBase.Columns("CrAmortAccreFX")
                Me.columnWTHTax = MyBase.Columns("WTHTax")
                Me.columnDrWTHTax = MyBase.Columns("DrWTHTax")
                Me.columnCrWTHTax = MyBase.Columns("CrWTHTax")
                Me.columnAmortAccreationSC = MyBase.Columns("AmortAccreationSC")
                ' After this last lookup, every field named in this method is bound. Any column
                ' added to the table without a matching line stays reachable only through the
                ' untyped Columns collection.
                Me.columnAccruedInterestSC = MyBase.Columns("AccruedInterestSC")
            End Sub
            
        End Class
        
    End Class
    
End Namespace
