' Defines a strongly typed DataTable of forward holdings, one row per position record, whose
' columns cover dates, codes, cost, book and market values, gains with their debit and credit
' entries, accruals and pricing figures. Callers add rows either by passing a typed row or by
' passing all 76 values in column order, which are packed into an ItemArray. Rows are looked up by
' the three-part key qMasterFlag, HistoryDate and qMasterID. Clone and CreateInstance make copies
' come back as this typed class. InitVars then re-binds the cached column fields on those copies.
Namespace RS_MatchingEngine
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class pvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStockDataTable
            Inherits Global.System.Data.TypedTableBase(Of pvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStockRow)
            
            ''' <summary>
            ''' Changing and Changed share one handler delegate type, so a single method can
            ''' subscribe to both and tell them apart through the event arguments it receives.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStockRowChanging As pvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStockRowChangeEventHandler
            
            ''' <summary>
            ''' Subscribers get the same row-change delegate here as for Changing, which pairs a
            ''' before notification with this after notification for the same row.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStockRowChanged As pvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStockRowChangeEventHandler
            
            ''' <summary>
            ''' Deleting and Deleted use the same delegate as the change events, giving before and
            ''' after notifications around a row's removal.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStockRowDeleting As pvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStockRowChangeEventHandler
            
            ''' <summary>
            ''' Deleted closes the pair opened by Deleting, so a handler here sees the row after its
            ''' removal rather than before it.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStockRowDeleted As pvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStockRowChangeEventHandler
            
            ''' <summary>
            ''' Adds an already built typed row, usually one obtained from this table's NewRow and
            ''' then filled. DataRowCollection.Add throws if the row belongs to another table or is
            ''' already in this one.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStockRow(ByVal row As pvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStockRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds and appends a row in one call, returning it so the caller can keep a
            ''' reference. Every parameter is a non-nullable value or a String, so this overload
            ''' cannot leave a Date or numeric column as DBNull. A caller who needs nulls should
            ''' fill a row itself and use the row-taking overload.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStockRow( _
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
                        ByVal TIncome As Decimal,  _
                        ByVal TRealisedGain As Decimal,  _
                        ByVal TRealisedGainFX As Decimal,  _
                        ByVal TUnrealisedGainsStock As Decimal,  _
                        ByVal TUnrealisedGainsExchg As Decimal,  _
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
                        ByVal KeyInDate As Date,  _
                        ByVal KeyInBy As String,  _
                        ByVal TranPrice As Double,  _
                        ByVal SettCurrency As String,  _
                        ByVal WSPrice As Double,  _
                        ByVal ValCode As String,  _
                        ByVal ContractNote As String) As pvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStockRow
                ' NewRow returns a detached row that already has this table's schema and column
                ' defaults. It is not part of Rows until the Add further down succeeds.
                Dim rowpvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStockRow As pvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStockRow = CType(Me.NewRow,pvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStockRow)
                ' The 76 values are listed in the same order as the parameters, and that order
                ' must match the table's column order. Position 0 receives qMasterFlag and
                ' position 75 receives ContractNote. Reordering or inserting a parameter without
                ' moving the matching column puts values into the wrong columns. If the types
                ' differ, the assignment fails on conversion.
                Dim columnValuesArray() As Object = New Object() {qMasterFlag, HistoryDate, qMasterID, qProductType, PurchaseDate, MarketValueDate, MaturityDate, qFundCode, qStockCode, ParcelID, UnitFaceValue, CostSC, CostFC, DevCostFC, Status, BookValue, BookValue1Int, MarketValueSC, MarketValueFC, RefMarketValueFC, LastMarketValue, ExchgRate, UnrealisedGainsStock, DRGainsStock, CRGainsStock, UnrealisedGainsExchg, DRGainsExchg, CRGainsExchg, TIncome, TRealisedGain, TRealisedGainFX, TUnrealisedGainsStock, TUnrealisedGainsExchg, ValGains, CheckValReturn, Ratio, PriceCurr, PurchaseYTM, ValueYTM, AccruedInterest, DRAccruedInt, CRAccruedInt, AmortAccreation, DRAmortAccre, CRAmortAccre, Diminution, DRDiminution, CRDiminution, qBankAccNo, qIntSector, qRank, Board, CloseCycle, LCD, NCD, BndCalc_c, ExFaceValue, ExPreAcq, ExPreAcqSC, PreAcqSC, TestValue, vaHedgeTagKey, iMultiEvtFlag, fPriceMultiple, fRefPrice, iDelta, ValFlag, Duration, MaturityProfit, KeyInDate, KeyInBy, TranPrice, SettCurrency, WSPrice, ValCode, ContractNote}
                ' ItemArray writes by position and converts each value to its column's DataType.
                ' An array longer than the column count raises an exception, so the row never
                ' reaches the table.
                rowpvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStockRow.ItemArray = columnValuesArray
                ' Add runs the table's constraints at this point. If a primary key is defined, a
                ' second row with the same key values throws a ConstraintException. The new row
                ' then stays detached and nothing is returned.
                Me.Rows.Add(rowpvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStockRow)
                Return rowpvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStockRow
            End Function
            
            ''' <summary>
            ''' Locates one row by the three key values, for example flag 1, a given history date
            ''' and a master ID string.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqMasterFlagHistoryDateqMasterID(ByVal qMasterFlag As Integer, ByVal HistoryDate As Date, ByVal qMasterID As String) As pvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStockRow
                ' Rows.Find needs a primary key made of exactly these three columns, in this
                ' order, because the array is matched by position. Without a key it throws
                ' MissingPrimaryKeyException. When no row matches, Find returns Nothing, and the
                ' CType passes that Nothing through to the caller.
                Return CType(Me.Rows.Find(New Object() {qMasterFlag, HistoryDate, qMasterID}),pvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStockRow)
            End Function
            
            ''' <summary>
            ''' Produces an empty copy with the same schema and no rows, typed as this table class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The CType succeeds only because CreateInstance below returns this class. With a
                ' plain DataTable from the base, the cast would throw InvalidCastException.
                Dim cln As pvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStockDataTable = CType(MyBase.Clone,pvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStockDataTable)
                ' The clone's column fields must point at its own DataColumn objects, not this
                ' table's. Otherwise typed accessors on the copy would read and write through
                ' columns owned by the original.
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' The framework calls CreateInstance whenever it needs a new table of the same kind,
            ''' for example inside Clone. Overriding it keeps such copies as this typed class
            ''' instead of a bare DataTable.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New pvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStockDataTable()
            End Function
            
            ''' <summary>
            ''' Re-reads every cached column field from the Columns collection by name. It must run
            ''' after the columns exist, and again whenever the instance's column set is created
            ''' anew, as in Clone. The name indexer returns Nothing for a missing name, so a renamed
            ''' column leaves its field Nothing, and the failure surfaces only when that column is
            ''' used. It is Friend so that code elsewhere in the assembly, such as the enclosing
            ''' DataSet, can refresh the bindings as well.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' The three key columns used by FindByqMasterFlagHistoryDateqMasterID are bound
                ' first. Their names must match the schema exactly, including the leading q.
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
                ' ExchgRate is one of several Double columns, alongside Ratio, PriceCurr and the
                ' YTM fields. The monetary amounts around it are Decimal, so values copied between
                ' the two kinds are converted and may lose precision.
                Me.columnExchgRate = MyBase.Columns("ExchgRate")
                Me.columnUnrealisedGainsStock = MyBase.Columns("UnrealisedGainsStock")
                Me.columnDRGainsStock = MyBase.Columns("DRGainsStock")
                Me.columnCRGainsStock = MyBase.Columns("CRGainsStock")
                Me.columnUnrealisedGainsExchg = MyBase.Columns("UnrealisedGainsExchg")
                Me.columnDRGainsExchg = MyBase.Columns("DRGainsExchg")
                Me.columnCRGainsExchg = MyBase.Columns("CRGainsExchg")
                Me.columnTIncome = MyBase.Columns("TIncome")
                Me.columnTRealisedGain = MyBase.Columns("TRealisedGain")
                Me.columnTRealisedGainFX = MyBase.Columns("TRealisedGainFX")
                Me.columnTUnrealisedGainsStock = MyBase.Columns("TUnrealisedGainsStock")
                Me.columnTUnrealisedGainsExchg = MyBase.Columns("TUnrealisedGainsExchg")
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
                ' qIntSector and iDelta are Short columns. Values outside the Int16 range cannot
                ' be stored in them.
                Me.columnqIntSector = MyBase.Columns("qIntSector")
                Me.columnqRank = MyBase.Columns("qRank")
                Me.columnBoard = MyBase.Columns("Board")
                Me.columnCloseCycle = MyBase.Columns("CloseCycle")
                ' LCD and NCD are Date columns. Because the Add overload takes non-nullable Dates,
                ' they always receive a concrete date when rows are built that way.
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
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
                Me.columnTranPrice = MyBase.Columns("TranPrice")
                Me.columnSettCurrency = MyBase.Columns("SettCurrency")
                Me.columnWSPrice = MyBase.Columns("WSPrice")
                Me.columnValCode = MyBase.Columns("ValCode")
                ' This is the last of 76 bindings, matching the 76 values packed by the Add
                ' overload. Adding or removing a column means updating the column field, this
                ' list, the parameter list and the value array together, so the positions stay
                ' aligned.
                Me.columnContractNote = MyBase.Columns("ContractNote")
            End Sub
            
        End Class
        
    End Class
    
End Namespace
