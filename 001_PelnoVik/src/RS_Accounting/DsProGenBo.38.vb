' Part of a typed DataSet: a DataTable whose rows each hold one position history record of 62
' columns, from dates and fund and stock codes through cost, market value, gains, accruals and
' paired DR/CR string columns, ending with stock name, currency and two exchange-rate-class
' values. The column accessors return DataColumn references cached in fields, and InitVars fills
' those fields by looking each column up by name in the base Columns collection. Clone relies on
' CreateInstance to get a copy of this same typed class, then calls InitVars on it so the copy's
' cached fields refer to the copy's own columns. The long Add overload builds a typed row through
' NewRow, fills it positionally through ItemArray and attaches it. Its argument order must match
' the column order that InitVars walks.
Namespace RS_Accounting
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class pLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetailDataTable
        Inherits Global.System.Data.TypedTableBase(Of pLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetailRow)
        
        ''' <summary>
        ''' Returns the field InitVars cached, not a fresh lookup. It is Nothing until InitVars has
        ''' run, or if the table has no column named StockCurrency, because a name lookup in
        ''' DataColumnCollection returns Nothing rather than throwing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StockCurrencyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStockCurrency
            End Get
        End Property
        
        ''' <summary>
        ''' Same cached-field pattern as StockCurrencyColumn. The stored values are Double, as the
        ''' Add overload's ExRateClass parameter shows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ExRateClassColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExRateClass
            End Get
        End Property
        
        ''' <summary>
        ''' Cached like the other accessors. PExRateClass is the last column InitVars looks up and
        ''' the last element of the Add overload's value array.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PExRateClassColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPExRateClass
            End Get
        End Property
        
        ''' <summary>
        ''' Read live from Rows, so it counts rows marked Deleted until AcceptChanges removes them,
        ''' and it does not count detached rows made by NewRow but never added. Browsable(False)
        ''' only hides it from designer property grids.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Zero-based. An index outside 0 to Count - 1 makes the Rows indexer throw. The CType cast
        ''' assumes every attached row is the typed row class; a row of any other type would fail
        ''' with InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As pLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetailRow
            Get
                Return CType(Me.Rows(index),pLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetailRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Attaches a row the caller already built and filled, typically one from this table's
        ''' NewRow. Rows.Add rejects a row that belongs to another table or is already in this one,
        ''' and it runs unique and not-null constraint checks at this point.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddpLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetailRow(ByVal row As pLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetailRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Takes one argument per column, 62 in all, in column order. Dates, decimals and numbers
        ''' are value types, so none of them can be left null through this overload. To leave those
        ''' columns null, use NewRow, set the fields, then call the single-row overload. A string
        ''' argument passed as Nothing is skipped by ItemArray, so that column keeps its default
        ''' value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddpLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetailRow( _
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
                    ByVal StockCurrency As String,  _
                    ByVal ExRateClass As Double,  _
                    ByVal PExRateClass As Double) As pLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetailRow
            ' NewRow gives a detached row already filled with column defaults. The cast holds
            ' because this table produces its typed row class.
            Dim rowpLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetailRow As pLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetailRow = CType(Me.NewRow,pLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetailRow)
            ' ItemArray assigns by position, so element n goes to column ordinal n. Swapping two
            ' arguments of the same type is never caught. For example, passing ExRateClass 1.25
            ' and PExRateClass 1.10 in reversed order stores 1.10 under ExRateClass with no error.
            ' An array longer than the column count throws; a shorter one leaves the trailing
            ' columns at their defaults.
            Dim columnValuesArray() As Object = New Object() {HistoryDate, qMasterID, qProductType, PurchaseDate, MarketValueDate, MaturityDate, qFundCode, qStockCode, ParcelID, UnitFaceValue, CostSC, CostFC, Status, BookValue, BookValue1Int, MarketValueSC, MarketValueFC, RefMarketValueFC, LastMarketValue, ExchgRate, UnrealisedGainsStock, DRGainsStock, CRGainsStock, UnrealisedGainsExchg, DRGainsExchg, CRGainsExchg, ValGains, CheckValReturn, Ratio, PriceCurr, PurchaseYTM, ValueYTM, AccruedInterest, DRAccruedInt, CRAccruedInt, AmortAccreation, DRAmortAccre, CRAmortAccre, Diminution, DRDiminution, CRDiminution, qIntSector, qRank, Board, CloseCycle, LCD, NCD, BndCalc_c, ExFaceValue, ExPreAcq, KeyInDate, KeyInBy, vaHedgeTagKey, iMultiEvtFlag, fPriceMultiple, fRefPrice, iDelta, qAssetClass, StockName, StockCurrency, ExRateClass, PExRateClass}
            ' Each value is converted to its column's DataType here. A failed conversion throws
            ' before the row is attached, so the table is left unchanged.
            rowpLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetailRow.ItemArray = columnValuesArray
            ' Constraint checks and RowChanging/RowChanged events run here. If this throws, the
            ' row stays detached and is not returned.
            Me.Rows.Add(rowpLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetailRow)
            ' The returned row is attached with RowState Added, so a later AcceptChanges or
            ' adapter Update sees it as new.
            Return rowpLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetailRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone copies schema such as columns and constraints but no rows. It builds
            ' the copy through CreateInstance, which is why the cast to this typed table succeeds.
            Dim cln As pLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetailDataTable = CType(MyBase.Clone,pLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetailDataTable)
            ' Without this, the copy's cached column fields would not be bound to the copy's own
            ' DataColumn objects, so accessors such as StockCurrencyColumn could return Nothing or
            ' a column of the original table.
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' The base class calls this when it clones or copies the table, so those copies are
            ' this typed class rather than a plain DataTable.
            Return New pLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetailDataTable()
        End Function
        
        ''' <summary>
        ''' Rebinds every cached column field by name, so it must run after the columns exist. A
        ''' name with no matching column sets that field to Nothing without raising an error.
        ''' Renaming a column in the schema therefore breaks only the matching accessor, and only
        ''' when that accessor is used.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' The lookups follow the same order as the Add overload's value array, HistoryDate
            ' first and PExRateClass 62nd. That makes it easy to check the two lists against each
            ' other when a column is added or moved.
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
            ' StockCurrency, ExRateClass and PExRateClass are the three columns with accessors in
            ' this part of the class. Each accessor reads the field set here.
            Me.columnStockCurrency = MyBase.Columns("StockCurrency")
            Me.columnExRateClass = MyBase.Columns("ExRateClass")
            ' Last lookup. Any column added to the schema needs a field and a line here, or its
            ' accessor will return Nothing.
            Me.columnPExRateClass = MyBase.Columns("PExRateClass")
        End Sub
        
    End Class
    
End Class
End Namespace
