' Defines two strongly typed DataTables nested in the DsProGenBo DataSet. The first table's
' InitClass builds a wide column set in a fixed order, makes three of the columns a unique primary
' key, and applies not-null and maximum-length rules. Its overrides make every row an instance of
' the typed row class and re-raise the base row change and delete notifications as typed events.
' Its shared GetTypedTableSchema builds the XML schema type for the table and adds the dataset's
' schema to the caller's schema set unless a byte-identical copy is already there. The second
' table declares its column fields, three constructors and four typed row events.
Imports System.Xml.Serialization

Namespace RS_MatchingEngine
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class pvLorvoVexPositionMstHstGetEqtImpairmentHoldingDataTable
            Inherits TypedTableBase(Of pvLorvoVexPositionMstHstGetEqtImpairmentHoldingRow)
            
            ''' <summary>
            ''' Builds the table's schema in one pass: all columns first, then the key constraint,
            ''' then the per-column null and length rules. Columns are appended in the order
            ''' written, so each column's ordinal equals its position here: qMasterFlag is 0 and
            ''' HistoryDate is 1. Any code that reads rows by index or through ItemArray depends on
            ''' this order, so new columns are best appended rather than inserted. Adding a second
            ''' column under an existing name throws DuplicateNameException.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' In each DataColumn constructor the third argument, Nothing, gives no computed
                ' expression, so the column stores plain values. MappingType.Element writes the
                ' column as a child element when the table is written to XML.
                Me.columnqMasterFlag = New DataColumn("qMasterFlag", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqMasterFlag)
                Me.columnHistoryDate = New DataColumn("HistoryDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnHistoryDate)
                ' qMasterID, together with qMasterFlag and HistoryDate above, forms the three-part
                ' key declared after the last column is added.
                Me.columnqMasterID = New DataColumn("qMasterID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqMasterID)
                ' qProductType is a string column that the length rules below cap at 3 characters.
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
                ' The money-like columns use Decimal, which keeps base-10 amounts exact. The rate,
                ' ratio, price and yield columns further down use Double, so arithmetic that mixes
                ' the two kinds needs an explicit conversion.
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
                ' ExchgRate is Double, unlike the Decimal amounts around it. A product such as
                ' CostFC times ExchgRate therefore needs a conversion first, and binary rounding
                ' can appear in its last digits.
                Me.columnExchgRate = New DataColumn("ExchgRate", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExchgRate)
                ' Each of UnrealisedGainsStock, UnrealisedGainsExchg, AccruedInterest,
                ' AmortAccreation and Diminution is followed by a DR and a CR string column. The
                ' length rules below limit each of those string columns to 30 characters.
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
                ' These T-prefixed Decimal columns are ordinary stored values with no expression,
                ' so nothing in the table derives them from other columns. Whoever fills a row
                ' must set them.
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
                ' CheckValReturn, Ratio, PriceCurr, PurchaseYTM and ValueYTM are Double columns
                ' and, like all the others before StockName, may not hold DBNull.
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
                ' qIntSector is Int16, so it holds only values from -32768 to 32767. Storing a
                ' larger value, for example 40000, fails when the row converts it to the column
                ' type.
                Me.columnqIntSector = New DataColumn("qIntSector", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqIntSector)
                Me.columnqRank = New DataColumn("qRank", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqRank)
                Me.columnBoard = New DataColumn("Board", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBoard)
                ' CloseCycle is an Integer column. LCD and NCD that follow are Date columns and,
                ' like the other dates, may not be null.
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
                Me.columnExPreAcqSC = New DataColumn("ExPreAcqSC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExPreAcqSC)
                Me.columnPreAcqSC = New DataColumn("PreAcqSC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPreAcqSC)
                Me.columnTestValue = New DataColumn("TestValue", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTestValue)
                Me.columnvaHedgeTagKey = New DataColumn("vaHedgeTagKey", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnvaHedgeTagKey)
                ' These columns are typed by their prefixes: iMultiEvtFlag and ValFlag are
                ' Integer, fPriceMultiple and fRefPrice are Double, and iDelta is Int16 with the
                ' same range limit as qIntSector.
                Me.columniMultiEvtFlag = New DataColumn("iMultiEvtFlag", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columniMultiEvtFlag)
                Me.columnfPriceMultiple = New DataColumn("fPriceMultiple", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnfPriceMultiple)
                Me.columnfRefPrice = New DataColumn("fRefPrice", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnfRefPrice)
                Me.columniDelta = New DataColumn("iDelta", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columniDelta)
                Me.columnValFlag = New DataColumn("ValFlag", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnValFlag)
                Me.columnDuration = New DataColumn("Duration", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDuration)
                Me.columnMaturityProfit = New DataColumn("MaturityProfit", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMaturityProfit)
                Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' StockName and StockCurrency are the only columns that receive no AllowDBNull
                ' rule below. They keep the default of allowing DBNull, so rows can be added
                ' without them.
                Me.columnStockName = New DataColumn("StockName", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStockName)
                Me.columnStockCurrency = New DataColumn("StockCurrency", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStockCurrency)
                ' The final argument, True, makes this constraint the table's primary key. The
                ' combination of qMasterFlag, HistoryDate and qMasterID must therefore be unique,
                ' and Rows.Find takes the three values in that order. For example, two rows with
                ' flag 1, the same HistoryDate and qMasterID "A" collide, and the second add
                ' throws ConstraintException while constraints are enforced. Rows that differ only
                ' in HistoryDate are accepted.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqMasterFlag, Me.columnHistoryDate, Me.columnqMasterID}, true))
                ' A row made by NewRow starts with DBNull in every column that has no default.
                ' Each of the non-null columns set from here on must receive a value before
                ' Rows.Add, or the add throws NoNullAllowedException. Primary-key columns are
                ' already non-null, so the first three lines repeat that rule.
                Me.columnqMasterFlag.AllowDBNull = false
                Me.columnHistoryDate.AllowDBNull = false
                Me.columnqMasterID.AllowDBNull = false
                ' For string columns, MaxLength is checked when a value is stored: a 101-character
                ' qMasterID, or a 4-character qProductType on the next rule, is rejected with an
                ' exception.
                Me.columnqMasterID.MaxLength = 100
                Me.columnqProductType.AllowDBNull = false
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
                Me.columnDevCostFC.AllowDBNull = false
                Me.columnStatus.AllowDBNull = false
                ' Status is limited to a single character.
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
                Me.columnDRGainsStock.MaxLength = 30
                Me.columnCRGainsStock.AllowDBNull = false
                Me.columnCRGainsStock.MaxLength = 30
                Me.columnUnrealisedGainsExchg.AllowDBNull = false
                Me.columnDRGainsExchg.AllowDBNull = false
                Me.columnDRGainsExchg.MaxLength = 30
                Me.columnCRGainsExchg.AllowDBNull = false
                Me.columnCRGainsExchg.MaxLength = 30
                Me.columnTIncome.AllowDBNull = false
                Me.columnTRealisedGain.AllowDBNull = false
                Me.columnTRealisedGainFX.AllowDBNull = false
                Me.columnTUnrealisedGainsStock.AllowDBNull = false
                Me.columnTUnrealisedGainsExchg.AllowDBNull = false
                Me.columnValGains.AllowDBNull = false
                Me.columnCheckValReturn.AllowDBNull = false
                Me.columnRatio.AllowDBNull = false
                Me.columnPriceCurr.AllowDBNull = false
                Me.columnPurchaseYTM.AllowDBNull = false
                Me.columnValueYTM.AllowDBNull = false
                Me.columnAccruedInterest.AllowDBNull = false
                Me.columnDRAccruedInt.AllowDBNull = false
                Me.columnDRAccruedInt.MaxLength = 30
                Me.columnCRAccruedInt.AllowDBNull = false
                Me.columnCRAccruedInt.MaxLength = 30
                Me.columnAmortAccreation.AllowDBNull = false
                Me.columnDRAmortAccre.AllowDBNull = false
                Me.columnDRAmortAccre.MaxLength = 30
                Me.columnCRAmortAccre.AllowDBNull = false
                Me.columnCRAmortAccre.MaxLength = 30
                Me.columnDiminution.AllowDBNull = false
                Me.columnDRDiminution.AllowDBNull = false
                Me.columnDRDiminution.MaxLength = 30
                Me.columnCRDiminution.AllowDBNull = false
                Me.columnCRDiminution.MaxLength = 30
                Me.columnqBankAccNo.AllowDBNull = false
                Me.columnqBankAccNo.MaxLength = 20
                Me.columnqIntSector.AllowDBNull = false
                Me.columnqRank.AllowDBNull = false
                Me.columnBoard.AllowDBNull = false
                ' Board is limited to 2 characters. qBankAccNo above and KeyInBy below are limited
                ' to 20.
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
                Me.columnvaHedgeTagKey.AllowDBNull = false
                Me.columnvaHedgeTagKey.MaxLength = 30
                Me.columniMultiEvtFlag.AllowDBNull = false
                Me.columnfPriceMultiple.AllowDBNull = false
                Me.columnfRefPrice.AllowDBNull = false
                Me.columniDelta.AllowDBNull = false
                Me.columnValFlag.AllowDBNull = false
                Me.columnDuration.AllowDBNull = false
                Me.columnMaturityProfit.AllowDBNull = false
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 20
                ' StockName may be null, but any text stored in it is still capped at 200
                ' characters, and StockCurrency at 3.
                Me.columnStockName.MaxLength = 200
                Me.columnStockCurrency.MaxLength = 3
            End Sub
            
            ''' <summary>
            ''' NewRow builds a detached row through NewRowFromBuilder below, so the cast to the
            ''' typed row always succeeds. The row is not in the table until it is passed to
            ''' Rows.Add, and its non-null columns must be filled before that.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpvLorvoVexPositionMstHstGetEqtImpairmentHoldingRow() As pvLorvoVexPositionMstHstGetEqtImpairmentHoldingRow
                Return CType(Me.NewRow,pvLorvoVexPositionMstHstGetEqtImpairmentHoldingRow)
            End Function
            
            ''' <summary>
            ''' The DataTable base calls this whenever it creates a row, so every row in the table
            ''' is the typed class. That is why the casts of e.Row in the event overrides below do
            ''' not fail.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New pvLorvoVexPositionMstHstGetEqtImpairmentHoldingRow(builder)
            End Function
            
            ''' <summary>
            ''' Reports the typed row class to the DataTable base as this table's row type.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(pvLorvoVexPositionMstHstGetEqtImpairmentHoldingRow)
            End Function
            
            ''' <summary>
            ''' The base call comes first, so handlers of the untyped RowChanged event run before
            ''' the typed event. e.Action tells handlers whether the row was added, changed,
            ''' committed or rolled back.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' In Visual Basic, the field named after an event plus "Event" is the event's
                ' delegate. When it is Nothing, no handler is attached, and the typed event
                ' arguments are not built at all.
                If (Not (Me.pvLorvoVexPositionMstHstGetEqtImpairmentHoldingRowChangedEvent) Is Nothing) Then
                    RaiseEvent pvLorvoVexPositionMstHstGetEqtImpairmentHoldingRowChanged(Me, New pvLorvoVexPositionMstHstGetEqtImpairmentHoldingRowChangeEvent(CType(e.Row,pvLorvoVexPositionMstHstGetEqtImpairmentHoldingRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised before the change is applied. An exception thrown by a handler of either the
            ''' base or the typed event propagates to the code that changed the row.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.pvLorvoVexPositionMstHstGetEqtImpairmentHoldingRowChangingEvent) Is Nothing) Then
                    RaiseEvent pvLorvoVexPositionMstHstGetEqtImpairmentHoldingRowChanging(Me, New pvLorvoVexPositionMstHstGetEqtImpairmentHoldingRowChangeEvent(CType(e.Row,pvLorvoVexPositionMstHstGetEqtImpairmentHoldingRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' By the time this runs, the row is in the Deleted state. Handlers must read its
            ''' values with DataRowVersion.Original, because reading the current version throws
            ''' DeletedRowInaccessibleException.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.pvLorvoVexPositionMstHstGetEqtImpairmentHoldingRowDeletedEvent) Is Nothing) Then
                    RaiseEvent pvLorvoVexPositionMstHstGetEqtImpairmentHoldingRowDeleted(Me, New pvLorvoVexPositionMstHstGetEqtImpairmentHoldingRowChangeEvent(CType(e.Row,pvLorvoVexPositionMstHstGetEqtImpairmentHoldingRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised before the row is marked deleted, while its current values can still be read.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.pvLorvoVexPositionMstHstGetEqtImpairmentHoldingRowDeletingEvent) Is Nothing) Then
                    RaiseEvent pvLorvoVexPositionMstHstGetEqtImpairmentHoldingRowDeleting(Me, New pvLorvoVexPositionMstHstGetEqtImpairmentHoldingRowChangeEvent(CType(e.Row,pvLorvoVexPositionMstHstGetEqtImpairmentHoldingRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out at once instead of marking it Deleted, as row.Delete
            ''' would. The removal therefore leaves no deleted row behind to be sent to a database
            ''' when changes are saved.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepvLorvoVexPositionMstHstGetEqtImpairmentHoldingRow(ByVal row As pvLorvoVexPositionMstHstGetEqtImpairmentHoldingRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' This is the method that an XmlSchemaProvider attribute naming GetTypedTableSchema
            ''' points at. It returns a complex type holding a sequence of two wildcard elements and
            ''' two fixed attributes. As a side effect it makes sure the dataset's own schema is
            ''' present in xs exactly once, so repeated calls do not add duplicates.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A fresh DsProGenBo is created only to read its Namespace and its serializable
                ' schema. Nothing else is taken from it.
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 with MaxOccurs Decimal.MaxValue allows any number of elements from
                ' the XML Schema namespace, including none, and lax processing validates them only
                ' where a definition is known.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MinOccurs 1 with MaxOccurs left at its default of 1 requires exactly one element
                ' from the diffgram namespace after the schema elements.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' The fixed namespace attribute carries the dataset's namespace, so a reader can
                ' match the payload to this dataset type.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                ' The fixed tableTypeName attribute holds this table's class name as a literal
                ' string, so renaming the class also needs this string changed.
                attribute2.FixedValue = "pvLorvoVexPositionMstHstGetEqtImpairmentHoldingDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' This branch runs only when xs already holds schemas under the same target
                ' namespace. The dataset schema is written once to s1, and each existing schema is
                ' rewritten into s2 and compared byte by byte. On the first call with an empty set
                ' the branch is skipped and the schema is added; a later call finds an identical
                ' copy and returns early without adding it again.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' Clearing s2 for each candidate stops the bytes of the previous
                            ' schema from staying in the stream and spoiling the comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas of different byte lengths cannot be equal, so the byte loop
                            ' runs only for candidates whose length matches.
                            If (s1.Length = s2.Length) Then
                                ' Both streams are still at their ends after being written, so
                                ' they are rewound before reading.
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' The loop advances while the bytes match and stops at the first
                                ' difference or at the end of s1. ReadByte moves both positions in
                                ' step.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched. An identical
                                ' schema is already registered, so the type is returned without
                                ' adding another copy.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every exit, including the early
                        ' Return above.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace was absent from xs or no schema under it matched byte
                ' for byte.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class pLorvoVexPositionTranSettMasterDetailSelectDataTable
            Inherits TypedTableBase(Of pLorvoVexPositionTranSettMasterDetailSelectRow)
            
            ''' <summary>
            ''' Each field holds one of this table's DataColumn objects, so the table can keep
            ''' direct references to its columns instead of looking them up by name.
            ''' </summary>
            Private columnqEventTrxID As DataColumn
            
            Private columnqTrnCode As DataColumn
            
            Private columnqFundCode As DataColumn
            
            Private columnqStockCode As DataColumn
            
            Private columnTradeDate As DataColumn
            
            Private columnSettleID As DataColumn
            
            Private columnSCNetProceed As DataColumn
            
            Private columnSettCurrency As DataColumn
            
            Private columnUnitFaceValue As DataColumn
            
            Private columnAccDate As DataColumn
            
            ''' <summary>
            ''' Creates an empty table named pLorvoVexPositionTranSettMasterDetailSelect, the name
            ''' used for lookups in DataSet.Tables and for its XML element. InitClass runs between
            ''' BeginInit and EndInit, so column and constraint setup is handled as one
            ''' initialization that is finished by EndInit.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "pLorvoVexPositionTranSettMasterDetailSelect"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies settings, not columns or rows, from an existing table. CaseSensitive, Locale
            ''' and Namespace are copied only when the source table differs from its own DataSet;
            ''' otherwise they are left to follow whatever DataSet this table joins. table.DataSet
            ''' must not be Nothing, because every comparison reads it. For example, a source table
            ''' with Locale fr-FR in a DataSet set to en-US gets fr-FR copied, because the two
            ''' cultures have different names.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally, whatever the DataSet's
                ' settings are.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' The base constructor restores the table from serialized data. InitClass is not
            ''' called here, so the columns are not created a second time.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' All four typed events share the handler type
            ''' pLorvoVexPositionTranSettMasterDetailSelectRowChangeEventHandler.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexPositionTranSettMasterDetailSelectRowChanging As pLorvoVexPositionTranSettMasterDetailSelectRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexPositionTranSettMasterDetailSelectRowChanged As pLorvoVexPositionTranSettMasterDetailSelectRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexPositionTranSettMasterDetailSelectRowDeleting As pLorvoVexPositionTranSettMasterDetailSelectRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexPositionTranSettMasterDetailSelectRowDeleted As pLorvoVexPositionTranSettMasterDetailSelectRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
