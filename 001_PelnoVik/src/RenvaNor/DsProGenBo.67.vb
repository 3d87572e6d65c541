' Defines a typed table for v_LorvoVexPositionMstHstRow rows inside the DsProGenBo data set, with
' typed ways to add rows, copy the table and bind its column fields. Rows come in either as a
' ready-made row or as one value per column; the values are packed into an object array in column
' order and appended through the Rows collection. Clone and CreateInstance work as a pair: the
' base clone asks CreateInstance for an empty instance of this type, and InitVars then points each
' column field at the copy's own columns. InitVars finds columns by name, so the schema must
' already hold every named column before it runs.
Namespace RenvaNor
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class v_LorvoVexPositionMstHstDataTable
        Inherits Global.System.Data.TypedTableBase(Of v_LorvoVexPositionMstHstRow)
        
        ''' <summary>
        ''' Subscribers attach handlers of the v_LorvoVexPositionMstHstRowChangeEventHandler
        ''' delegate type, so they receive the typed row rather than a plain DataRow.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event v_LorvoVexPositionMstHstRowDeleting As v_LorvoVexPositionMstHstRowChangeEventHandler
        
        ''' <summary>
        ''' Uses the same handler type as the Deleting event, so one handler method can be attached
        ''' to both events.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event v_LorvoVexPositionMstHstRowDeleted As v_LorvoVexPositionMstHstRowChangeEventHandler
        
        ''' <summary>
        ''' Takes a row that is already built, normally one made by this table's NewRow, and appends
        ''' it without touching its values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Addv_LorvoVexPositionMstHstRow(ByVal row As v_LorvoVexPositionMstHstRow)
            ' DataRowCollection.Add raises ArgumentException when the row already belongs to this
            ' or another table, and it raises constraint or null errors when the values break the
            ' schema. In those cases the row is not added.
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds, fills and appends a row in one call and returns it, so the caller can read back
        ''' defaults or keep a reference. Every parameter is a value type or a String, so no
        ''' parameter can carry DBNull. Each column therefore gets a real value, unless a String is
        ''' passed as Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
            ' NewRow gives a detached row that already has this table's columns and their default
            ' values. The cast to the typed row only succeeds because this table produces rows of
            ' that type.
            Dim rowv_LorvoVexPositionMstHstRow As v_LorvoVexPositionMstHstRow = CType(Me.NewRow,v_LorvoVexPositionMstHstRow)
            ' Each value's position in this array is the index of the column it fills. For
            ' example, ExchgRate is the twentieth value, so it lands in column index 19. That only
            ' matches while the table keeps HistoryDate, qMasterID and the rest in exactly this
            ' order. If a column is inserted or moved, every value after it shifts into the wrong
            ' column.
            Dim columnValuesArray() As Object = New Object() {HistoryDate, qMasterID, qProductType, PurchaseDate, MarketValueDate, MaturityDate, qFundCode, qStockCode, StockName, ParcelID, UnitFaceValue, CostSC, CostFC, Status, BookValue, BookValue1Int, MarketValueSC, MarketValueFC, LastMarketValue, ExchgRate, UnrealisedGainsStock, DRGainsStock, CRGainsStock, UnrealisedGainsExchg, DRGainsExchg, CRGainsExchg, ValGains, CheckValReturn, Ratio, PriceCurr, PurchaseYTM, ValueYTM, AccruedInterest, DRAccruedInt, CRAccruedInt, AmortAccreation, DRAmortAccre, CRAmortAccre, Diminution, DRDiminution, CRDiminution, qIntSector, qRank, Board, KeyInDate, KeyInBy, FundName, KLSESectorName, PlaceFlag, StockCurrency, qAssetClass, SpecialValuation, UTFlag, Description, qManagerCode, IssuedSize, CshTypeDesc, Inactive, qCountryID, CloseCycle, RefMarketValueFC, FG1, qCPCode, CPName, ValuationMethod, qMasterFlag, iMultiEvtFlag, fPriceMultiple, fRefPrice, iDelta, vaHedgeTagKey, qBankAccNo, TestValue, qIssuerCode, qIssuerGrpCode, ISINCode, UnGnL, AmortYTM, AccIntFx, DrAccIntFx, CrAccIntFx, AmortAccreFX, DrAmortAccreFX, CrAmortAccreFX, WTHTax, DrWTHTax, CrWTHTax, AmortAccreationSC, AccruedInterestSC}
            ' ItemArray converts each element to its column's type. An array longer than the
            ' column count raises ArgumentException, and a value that cannot be converted raises
            ' an exception before the row is ever added. An element that is Nothing counts as no
            ' value given, so that column keeps its default.
            rowv_LorvoVexPositionMstHstRow.ItemArray = columnValuesArray
            ' The values are set while the row is still detached, so any constraint check happens
            ' only here, once against the complete row. If it fails, the table is left unchanged.
            Me.Rows.Add(rowv_LorvoVexPositionMstHstRow)
            ' The returned row is the same object now held in Rows, so later edits through it
            ' change the table's data.
            Return rowv_LorvoVexPositionMstHstRow
        End Function
        
        ''' <summary>
        ''' Copies the table's structure without its rows, then repairs the typed column fields.
        ''' Without that repair the copy's column fields would not point at the copy's own columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' MyBase.Clone gets its new instance from CreateInstance, which is why this cast to
            ' the typed table succeeds.
            Dim cln As v_LorvoVexPositionMstHstDataTable = CType(MyBase.Clone,v_LorvoVexPositionMstHstDataTable)
            ' Runs after the base clone has copied the columns, so every name InitVars looks up
            ' now exists in the copy.
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Base DataTable operations call this whenever they need a fresh instance of this table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Must return this derived type, not a plain DataTable. Otherwise the CType in Clone
            ' would fail with an InvalidCastException.
            Return New v_LorvoVexPositionMstHstDataTable()
        End Function
        
        ''' <summary>
        ''' Points each typed column field at the DataColumn of the same name in this table's
        ''' Columns collection. It must run after the columns exist, and again whenever this
        ''' instance's columns are replaced, as Clone does.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' The DataColumnCollection string indexer returns Nothing for a name it cannot find. A
            ' renamed or missing column therefore leaves its field as Nothing without any error,
            ' and the failure only shows up later, when that field is used.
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
            ' ExchgRate is bound like every other column here. Its Double type comes from the
            ' column itself, not from this lookup, so changing the type of that parameter in the
            ' add method does not change this binding.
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
            ' Name lookup falls back to a case-insensitive match when no exact match exists. A
            ' column renamed only in letter case still binds here, as long as no two columns
            ' differ only by case.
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
            ' This is the last of the lookups, and it mirrors the last value in the add method's
            ' array. A column added to the table needs a matching field binding here and a value
            ' at the same position there.
            Me.columnAccruedInterestSC = MyBase.Columns("AccruedInterestSC")
        End Sub
        
    End Class
    
End Class
End Namespace
