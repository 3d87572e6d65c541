' Holds a typed table of position history rows, each with dates, fund and stock codes, costs,
' market values, gains, accruals, amortisation and their debit/credit strings. Rows arrive either
' as a ready row or as 89 separate values that are packed into an array in a fixed order and
' written through ItemArray. Clone relies on CreateInstance to make a new table of this type, and
' then on InitVars to point the column fields at the new table's own columns. The column fields
' are shared by the whole table and are valid only once InitVars has run against a schema that has
' those names.
Namespace RS_GarleNo
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class v_LorvoVexPositionMstHstDataTable
            Inherits TypedTableBase(Of v_LorvoVexPositionMstHstRow)
            
            ''' <summary>
            ''' A handler for this event must use the v_LorvoVexPositionMstHstRowChangeEventHandler
            ''' delegate type, the same one the Deleted event below uses.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event v_LorvoVexPositionMstHstRowDeleting As v_LorvoVexPositionMstHstRowChangeEventHandler
            
            ''' <summary>
            ''' Pairs with the Deleting event above; a handler attached to one of the two is not
            ''' attached to the other.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event v_LorvoVexPositionMstHstRowDeleted As v_LorvoVexPositionMstHstRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addv_LorvoVexPositionMstHstRow(ByVal row As v_LorvoVexPositionMstHstRow)
                ' DataRowCollection.Add throws if the row already belongs to a table or breaks a
                ' constraint such as a non-null or unique column, and in that case the row is not
                ' added.
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
                ' NewRow gives a detached row shaped by this table's columns, and the cast expects
                ' it to be a v_LorvoVexPositionMstHstRow; the row stays out of Rows until the Add
                ' call below.
                Dim rowv_LorvoVexPositionMstHstRow As v_LorvoVexPositionMstHstRow = CType(Me.NewRow,v_LorvoVexPositionMstHstRow)
                ' The 89 elements follow the parameter order exactly, and that order must also
                ' match the column order of the table, because nothing here maps values by name.
                ' For example, qIntSector is element 41 (counting from 0), so it is written into
                ' whatever column sits at position 41; reordering the schema without changing this
                ' array would put values in the wrong columns.
                Dim columnValuesArray() As Object = New Object() {HistoryDate, qMasterID, qProductType, PurchaseDate, MarketValueDate, MaturityDate, qFundCode, qStockCode, StockName, ParcelID, UnitFaceValue, CostSC, CostFC, Status, BookValue, BookValue1Int, MarketValueSC, MarketValueFC, LastMarketValue, ExchgRate, UnrealisedGainsStock, DRGainsStock, CRGainsStock, UnrealisedGainsExchg, DRGainsExchg, CRGainsExchg, ValGains, CheckValReturn, Ratio, PriceCurr, PurchaseYTM, ValueYTM, AccruedInterest, DRAccruedInt, CRAccruedInt, AmortAccreation, DRAmortAccre, CRAmortAccre, Diminution, DRDiminution, CRDiminution, qIntSector, qRank, Board, KeyInDate, KeyInBy, FundName, KLSESectorName, PlaceFlag, StockCurrency, qAssetClass, SpecialValuation, UTFlag, Description, qManagerCode, IssuedSize, CshTypeDesc, Inactive, qCountryID, CloseCycle, RefMarketValueFC, FG1, qCPCode, CPName, ValuationMethod, qMasterFlag, iMultiEvtFlag, fPriceMultiple, fRefPrice, iDelta, vaHedgeTagKey, qBankAccNo, TestValue, qIssuerCode, qIssuerGrpCode, ISINCode, UnGnL, AmortYTM, AccIntFx, DrAccIntFx, CrAccIntFx, AmortAccreFX, DrAmortAccreFX, CrAmortAccreFX, WTHTax, DrWTHTax, CrWTHTax, AmortAccreationSC, AccruedInterestSC}
                ' ItemArray writes the values by position and converts each to its column's
                ' DataType. A value that cannot be converted, or an array longer than the column
                ' count, throws before the row is added, so no partial row enters the table.
                rowv_LorvoVexPositionMstHstRow.ItemArray = columnValuesArray
                ' The row is attached only after every value is set, so any constraint check sees
                ' the complete row; a violation throws here and the row is not returned.
                Me.Rows.Add(rowv_LorvoVexPositionMstHstRow)
                ' Returns the same typed row that is now in Rows, so the caller can change it
                ' further and those changes go straight into the table.
                Return rowv_LorvoVexPositionMstHstRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' DataTable.Clone copies the schema without the rows and builds the new table
                ' through CreateInstance, which is why the cast to this type succeeds.
                Dim cln As v_LorvoVexPositionMstHstDataTable = CType(MyBase.Clone,v_LorvoVexPositionMstHstDataTable)
                ' Without this call, the clone's column fields would not refer to the clone's own
                ' DataColumn objects, so typed access on the copy would not reach its columns.
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New v_LorvoVexPositionMstHstDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Lookups go by name and not by position, so these fields stay correct even if the
                ' column order differs from the parameter order used by the value-list Add.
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
                ' This and the other Short columns (PlaceFlag, SpecialValuation, UTFlag, Inactive,
                ' iDelta) take Short values through the value-list Add; a schema column of another
                ' type would make ItemArray convert or throw there.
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
                ' Fields such as this one follow the column names exactly as they stand, so a
                ' column renamed in the schema must be renamed here too, or its field stays
                ' Nothing.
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
                ' Like every lookup in this method, this one depends on the exact column name;
                ' only the name, and not the position, has to match.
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
                ' This is the last of the 89 lookups, and its column takes the last element of the
                ' value array in Add; adding a column means adding its lookup here and, in the
                ' same place in the order, its parameter and array element.
                Me.columnAccruedInterestSC = MyBase.Columns("AccruedInterestSC")
            End Sub
            
        End Class
        
    End Class
    
End Namespace
