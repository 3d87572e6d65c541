' Sets up the column layout, key, null rules and length limits of one typed table nested inside
' the DsProGenBo dataset, and connects that table to typed rows, typed events and XML schema
' export. InitClass builds every column and then applies the constraints, so the table only
' carries its full shape and rules once it has run. NewRow reaches NewRowFromBuilder, so rows
' created through the table come back as the typed row class. The four change hooks pass each
' DataTable row notification on to a matching typed event. GetTypedTableSchema describes the table
' as an XML schema type and adds the dataset schema to a shared set unless a byte-identical copy
' is already registered.
Namespace RS_ExcelReport

    Partial Public Class DsProGenBo
        Inherits DataSet

        Partial Public Class pLorvoVexPositionMstHstSelectPerfAttrDataDataTable
            Inherits TypedTableBase(Of pLorvoVexPositionMstHstSelectPerfAttrDataRow)

            ''' <summary>
            ''' Builds every column of the table in a fixed order and then applies the primary key,
            ''' the not-null flags and the string length limits. Columns added here get ordinals 0,
            ''' 1, 2 and so on in the order of these calls, so code that reads columns by index
            ''' depends on this order. No column is given a default value or an expression, which
            ''' matters for the not-null rules further down.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Private Sub InitClass()
                ' Every column is passed Nothing as its expression and MappingType.Element, so
                ' each value is stored plainly and is written as a child element when the table is
                ' serialized to XML.
                Me.columnqMasterFlag = New DataColumn("qMasterFlag", GetType(Int32), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqMasterFlag)
                Me.columnHistoryDate = New DataColumn("HistoryDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnHistoryDate)
                Me.columnqMasterID = New DataColumn("qMasterID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqMasterID)
                Me.columnqProductType = New DataColumn("qProductType", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqProductType)
                Me.columnPurchaseDate = New DataColumn("PurchaseDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPurchaseDate)
                Me.columnMarketValueDate = New DataColumn("MarketValueDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMarketValueDate)
                Me.columnMaturityDate = New DataColumn("MaturityDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMaturityDate)
                Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnqStockCode = New DataColumn("qStockCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnParcelID = New DataColumn("ParcelID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnParcelID)
                ' Monetary-looking figures here use Decimal, but the rate, ratio, price and yield
                ' columns further down use Double, so arithmetic that mixes the two needs an
                ' explicit conversion.
                Me.columnUnitFaceValue = New DataColumn("UnitFaceValue", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnitFaceValue)
                Me.columnCostSC = New DataColumn("CostSC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCostSC)
                Me.columnCostFC = New DataColumn("CostFC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCostFC)
                Me.columnDevCostFC = New DataColumn("DevCostFC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDevCostFC)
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
                ' ExchgRate is a Double while the amounts around it are Decimal, so a result that
                ' multiplies an amount by this rate carries Double rounding unless it is converted
                ' first.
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
                Me.columnTIncome = New DataColumn("TIncome", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTIncome)
                Me.columnTRealisedGain = New DataColumn("TRealisedGain", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTRealisedGain)
                Me.columnTRealisedGainFX = New DataColumn("TRealisedGainFX", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTRealisedGainFX)
                Me.columnTUnrealisedGainsStock = New DataColumn("TUnrealisedGainsStock", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTUnrealisedGainsStock)
                Me.columnTUnrealisedGainsExchg = New DataColumn("TUnrealisedGainsExchg", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTUnrealisedGainsExchg)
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
                Me.columnqBankAccNo = New DataColumn("qBankAccNo", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqBankAccNo)
                ' qIntSector, iDelta and qKLSESector are Int16, so a value outside -32768 to 32767
                ' cannot be stored and raises an error when it is assigned.
                Me.columnqIntSector = New DataColumn("qIntSector", GetType(Int16), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqIntSector)
                Me.columnqRank = New DataColumn("qRank", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqRank)
                Me.columnBoard = New DataColumn("Board", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBoard)
                Me.columnCloseCycle = New DataColumn("CloseCycle", GetType(Int32), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCloseCycle)
                ' LCD and NCD are kept as DateTime columns and, like the other dates, are marked
                ' not null below.
                Me.columnLCD = New DataColumn("LCD", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLCD)
                Me.columnNCD = New DataColumn("NCD", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNCD)
                Me.columnBndCalc_c = New DataColumn("BndCalc_c", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBndCalc_c)
                Me.columnExFaceValue = New DataColumn("ExFaceValue", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExFaceValue)
                Me.columnExPreAcq = New DataColumn("ExPreAcq", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExPreAcq)
                Me.columnExPreAcqSC = New DataColumn("ExPreAcqSC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExPreAcqSC)
                Me.columnPreAcqSC = New DataColumn("PreAcqSC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPreAcqSC)
                Me.columnTestValue = New DataColumn("TestValue", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTestValue)
                Me.columnvaHedgeTagKey = New DataColumn("vaHedgeTagKey", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnvaHedgeTagKey)
                Me.columniMultiEvtFlag = New DataColumn("iMultiEvtFlag", GetType(Int32), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columniMultiEvtFlag)
                Me.columnfPriceMultiple = New DataColumn("fPriceMultiple", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnfPriceMultiple)
                Me.columnfRefPrice = New DataColumn("fRefPrice", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnfRefPrice)
                Me.columniDelta = New DataColumn("iDelta", GetType(Int16), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columniDelta)
                Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                Me.columnqIndexBenchmark = New DataColumn("qIndexBenchmark", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqIndexBenchmark)
                Me.columnqKLSESector = New DataColumn("qKLSESector", GetType(Int16), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqKLSESector)
                Me.columnqAssetClass = New DataColumn("qAssetClass", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqAssetClass)
                Me.columnqCompanyID = New DataColumn("qCompanyID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCompanyID)
                ' The final True makes this unique constraint the table's primary key over
                ' qMasterFlag, HistoryDate and qMasterID, in that order. While constraints are
                ' enforced, adding a second row with the same three values fails. For example, two
                ' rows with flag 1, the same HistoryDate and ID "A" clash, but changing the second
                ' row's flag to 0 lets it in. Rows.Find on this table takes its key values in this
                ' same column order.
                Me.Constraints.Add(New System.Data.UniqueConstraint("Constraint1", New DataColumn() {Me.columnqMasterFlag, Me.columnHistoryDate, Me.columnqMasterID}, True))
                ' A not-null column with no default value holds DBNull in a row fresh from NewRow.
                ' Every column marked here must therefore be filled before the row is added, or
                ' the add is rejected for a null value.
                Me.columnqMasterFlag.AllowDBNull = False
                Me.columnHistoryDate.AllowDBNull = False
                Me.columnqMasterID.AllowDBNull = False
                ' MaxLength makes the column refuse longer strings when they are assigned. A
                ' 27-character qMasterID fails here, while one of 26 characters is accepted.
                Me.columnqMasterID.MaxLength = 26
                Me.columnqProductType.AllowDBNull = False
                ' qProductType is limited to 3 characters and Status, further down, to a single
                ' character.
                Me.columnqProductType.MaxLength = 3
                Me.columnPurchaseDate.AllowDBNull = False
                Me.columnMarketValueDate.AllowDBNull = False
                Me.columnMaturityDate.AllowDBNull = False
                Me.columnqFundCode.AllowDBNull = False
                Me.columnqFundCode.MaxLength = 15
                Me.columnqStockCode.AllowDBNull = False
                Me.columnqStockCode.MaxLength = 50
                Me.columnParcelID.AllowDBNull = False
                Me.columnParcelID.MaxLength = 50
                Me.columnUnitFaceValue.AllowDBNull = False
                Me.columnCostSC.AllowDBNull = False
                Me.columnCostFC.AllowDBNull = False
                Me.columnDevCostFC.AllowDBNull = False
                Me.columnStatus.AllowDBNull = False
                Me.columnStatus.MaxLength = 1
                Me.columnBookValue.AllowDBNull = False
                Me.columnBookValue1Int.AllowDBNull = False
                Me.columnMarketValueSC.AllowDBNull = False
                Me.columnMarketValueFC.AllowDBNull = False
                Me.columnRefMarketValueFC.AllowDBNull = False
                Me.columnLastMarketValue.AllowDBNull = False
                Me.columnExchgRate.AllowDBNull = False
                Me.columnUnrealisedGainsStock.AllowDBNull = False
                Me.columnDRGainsStock.AllowDBNull = False
                ' All of the DR and CR text columns share a 20-character limit, as do qBankAccNo
                ' and KeyInBy.
                Me.columnDRGainsStock.MaxLength = 20
                Me.columnCRGainsStock.AllowDBNull = False
                Me.columnCRGainsStock.MaxLength = 20
                Me.columnUnrealisedGainsExchg.AllowDBNull = False
                Me.columnDRGainsExchg.AllowDBNull = False
                Me.columnDRGainsExchg.MaxLength = 20
                Me.columnCRGainsExchg.AllowDBNull = False
                Me.columnCRGainsExchg.MaxLength = 20
                Me.columnTIncome.AllowDBNull = False
                Me.columnTRealisedGain.AllowDBNull = False
                Me.columnTRealisedGainFX.AllowDBNull = False
                Me.columnTUnrealisedGainsStock.AllowDBNull = False
                Me.columnTUnrealisedGainsExchg.AllowDBNull = False
                Me.columnValGains.AllowDBNull = False
                Me.columnCheckValReturn.AllowDBNull = False
                Me.columnRatio.AllowDBNull = False
                Me.columnPriceCurr.AllowDBNull = False
                Me.columnPurchaseYTM.AllowDBNull = False
                Me.columnValueYTM.AllowDBNull = False
                Me.columnAccruedInterest.AllowDBNull = False
                Me.columnDRAccruedInt.AllowDBNull = False
                Me.columnDRAccruedInt.MaxLength = 20
                Me.columnCRAccruedInt.AllowDBNull = False
                Me.columnCRAccruedInt.MaxLength = 20
                Me.columnAmortAccreation.AllowDBNull = False
                Me.columnDRAmortAccre.AllowDBNull = False
                Me.columnDRAmortAccre.MaxLength = 20
                Me.columnCRAmortAccre.AllowDBNull = False
                Me.columnCRAmortAccre.MaxLength = 20
                Me.columnDiminution.AllowDBNull = False
                Me.columnDRDiminution.AllowDBNull = False
                Me.columnDRDiminution.MaxLength = 20
                Me.columnCRDiminution.AllowDBNull = False
                Me.columnCRDiminution.MaxLength = 20
                Me.columnqBankAccNo.AllowDBNull = False
                Me.columnqBankAccNo.MaxLength = 20
                Me.columnqIntSector.AllowDBNull = False
                Me.columnqRank.AllowDBNull = False
                Me.columnBoard.AllowDBNull = False
                ' Board accepts at most 2 characters.
                Me.columnBoard.MaxLength = 2
                Me.columnCloseCycle.AllowDBNull = False
                Me.columnLCD.AllowDBNull = False
                Me.columnNCD.AllowDBNull = False
                Me.columnBndCalc_c.AllowDBNull = False
                Me.columnExFaceValue.AllowDBNull = False
                Me.columnExPreAcq.AllowDBNull = False
                Me.columnExPreAcqSC.AllowDBNull = False
                Me.columnPreAcqSC.AllowDBNull = False
                Me.columnTestValue.AllowDBNull = False
                Me.columnvaHedgeTagKey.AllowDBNull = False
                Me.columnvaHedgeTagKey.MaxLength = 30
                Me.columniMultiEvtFlag.AllowDBNull = False
                Me.columnfPriceMultiple.AllowDBNull = False
                Me.columnfRefPrice.AllowDBNull = False
                Me.columniDelta.AllowDBNull = False
                Me.columnKeyInDate.AllowDBNull = False
                Me.columnKeyInBy.AllowDBNull = False
                Me.columnKeyInBy.MaxLength = 20
                ' The last four columns stay nullable. qIndexBenchmark, qAssetClass and qCompanyID
                ' get only a length limit, and qKLSESector gets no rule at all, so rows may leave
                ' all four unset.
                Me.columnqIndexBenchmark.MaxLength = 20
                Me.columnqAssetClass.MaxLength = 10
                Me.columnqCompanyID.MaxLength = 5
            End Sub

            ''' <summary>
            ''' Creates a detached typed row that follows the table's schema. It holds DBNull in
            ''' every column until filled, and it joins the table only once it is passed to
            ''' Rows.Add.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Function NewpLorvoVexPositionMstHstSelectPerfAttrDataRow() As pLorvoVexPositionMstHstSelectPerfAttrDataRow
                ' The cast cannot fail for this table, because NewRow builds its row through the
                ' NewRowFromBuilder override below.
                Return CType(Me.NewRow, pLorvoVexPositionMstHstSelectPerfAttrDataRow)
            End Function

            ''' <summary>
            ''' Called by the DataTable whenever it needs a new row object, whether from NewRow,
            ''' from loading or from merging, so that every row in this table is the typed class.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New pLorvoVexPositionMstHstSelectPerfAttrDataRow(builder)
            End Function

            ''' <summary>
            ''' Reports the typed row class to the base DataTable, which uses it when it creates
            ''' arrays of rows, for example for Select results.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(pLorvoVexPositionMstHstSelectPerfAttrDataRow)
            End Function

            ''' <summary>
            ''' Passes each completed row change on to the typed RowChanged event, casting the row
            ''' and keeping the action unchanged.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base call comes first, so handlers on the plain RowChanged event run before
                ' the typed ones. The Nothing test on the hidden event field skips building the
                ' typed event object when nobody has subscribed.
                MyBase.OnRowChanged(e)
                If (Not (Me.pLorvoVexPositionMstHstSelectPerfAttrDataRowChangedEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexPositionMstHstSelectPerfAttrDataRowChanged(Me, New pLorvoVexPositionMstHstSelectPerfAttrDataRowChangeEvent(CType(e.Row, pLorvoVexPositionMstHstSelectPerfAttrDataRow), e.Action))
                End If
            End Sub

            ''' <summary>
            ''' Runs before a row change is applied, so handlers of the typed Changing event see the
            ''' pending action in e.Action while the row still holds the change being made.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' The base notification runs first, in the same order as in OnRowChanged, and the
                ' typed event is raised only when at least one handler is attached.
                MyBase.OnRowChanging(e)
                If (Not (Me.pLorvoVexPositionMstHstSelectPerfAttrDataRowChangingEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexPositionMstHstSelectPerfAttrDataRowChanging(Me, New pLorvoVexPositionMstHstSelectPerfAttrDataRowChangeEvent(CType(e.Row, pLorvoVexPositionMstHstSelectPerfAttrDataRow), e.Action))
                End If
            End Sub

            ''' <summary>
            ''' Raises the typed Deleted event after a row has been deleted. By then the row is in
            ''' the Deleted state, so reading its current values from a handler fails, and only the
            ''' original version can be read.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' The base call comes before the typed event, matching the other three hooks.
                MyBase.OnRowDeleted(e)
                If (Not (Me.pLorvoVexPositionMstHstSelectPerfAttrDataRowDeletedEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexPositionMstHstSelectPerfAttrDataRowDeleted(Me, New pLorvoVexPositionMstHstSelectPerfAttrDataRowChangeEvent(CType(e.Row, pLorvoVexPositionMstHstSelectPerfAttrDataRow), e.Action))
                End If
            End Sub

            ''' <summary>
            ''' Raises the typed Deleting event before the deletion is applied, while the row's
            ''' values can still be read.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.pLorvoVexPositionMstHstSelectPerfAttrDataRowDeletingEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexPositionMstHstSelectPerfAttrDataRowDeleting(Me, New pLorvoVexPositionMstHstSelectPerfAttrDataRowChangeEvent(CType(e.Row, pLorvoVexPositionMstHstSelectPerfAttrDataRow), e.Action))
                End If
            End Sub

            ''' <summary>
            ''' Takes the row out of the table's Rows collection entirely. This differs from
            ''' row.Delete, which only marks the row as deleted, so a row removed here leaves no
            ''' deleted entry behind for a later update to act on.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Sub RemovepLorvoVexPositionMstHstSelectPerfAttrDataRow(ByVal row As pLorvoVexPositionMstHstSelectPerfAttrDataRow)
                Me.Rows.Remove(row)
            End Sub

            ''' <summary>
            ''' Builds the XML schema type that stands for this table when it is serialized on its
            ''' own, and makes sure the shared schema set xs holds the dataset's schema. The same
            ''' new type object is returned whether the dataset schema was found already or had to
            ''' be added.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A fresh DsProGenBo instance is created only to read its namespace and its
                ' serializable schema, and it is not kept afterwards.
                Dim ds As DsProGenBo = New DsProGenBo()
                ' The first wildcard accepts zero or more elements from the XML Schema namespace,
                ' which leaves room for an inline schema to travel with the data. Lax processing
                ' checks those elements only when their schema is known.
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard must occur exactly once, since MinOccurs is 1 and MaxOccurs
                ' stays at its default of 1. It takes the diffgram element that carries the row
                ' data.
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' The namespace attribute is fixed to the dataset's own namespace, so the document
                ' can be matched to this dataset type.
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                ' The tableTypeName attribute names the table class, which ties the serialized
                ' data back to this table rather than to another table in the same dataset.
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "pLorvoVexPositionMstHstSelectPerfAttrDataDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The schema set is checked for an identical copy of the dataset schema, and the
                ' schema is added only when no such copy is found, so calling this again for the
                ' same dataset does not register the same schema twice.
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Only schemas already stored under the same target namespace can be duplicates.
                ' When none exist, the comparison is skipped and the schema is added straight
                ' away.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As New System.IO.MemoryStream()
                    Dim s2 As New System.IO.MemoryStream()
                    Try
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' The dataset schema is written to s1 once, and each stored schema under
                        ' the namespace is then written to s2 and compared with it byte for byte.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current, System.Xml.Schema.XmlSchema)
                            ' Truncating s2 before each write keeps bytes from an earlier, longer
                            ' candidate from lingering and spoiling the length check.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas whose written lengths differ cannot match, so the byte loop
                            ' is skipped. A 1200-byte candidate against a 1201-byte s1, for
                            ' example, is rejected at once.
                            If (s1.Length = s2.Length) Then
                                ' Both streams are rewound after writing, because writing leaves
                                ' each position at the end and the reads must start at byte 0.
                                s1.Position = 0
                                s2.Position = 0

                                ' Both streams advance one byte per pass, and the loop stops at
                                ' the first byte that differs or when s1 is used up. The lengths
                                ' are equal, so s2 cannot run out first.
                                Do While ((s1.Position <> s1.Length) _
                                            AndAlso (s1.ReadByte = s2.ReadByte))


                                Loop
                                ' Reaching the end of s1 means every byte matched, so an identical
                                ' schema is already registered and the method returns without
                                ' adding a copy.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If

                        Loop
                    Finally
                        ' The Finally block closes both memory streams on every exit, including
                        ' the early Return from inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close()
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close()
                        End If
                    End Try
                End If
                ' Reached either when no schema exists for the namespace or when every stored
                ' schema differed in length or content. In the second case the set ends up holding
                ' more than one schema for that namespace.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class

    End Class

End Namespace
