' Declares two strongly typed DataTables nested in the DsProGenBo DataSet. The first table gets
' its column schema, composite key, null and length rules, row factory, change-event forwarding,
' removal helper and XML schema provider. The second, sp_EodPriceCheckIRSDataTable, gets its
' column fields, constructors, column accessors and row events. Rows are built only through
' NewRowFromBuilder, so any row the first table hands out can be cast to its typed row class, and
' the event overrides depend on that cast. GetTypedTableSchema describes the table to XML
' serialization and adds the owning DataSet's schema to the caller's schema set unless an
' identical copy is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.IO
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.Xml.Schema

Namespace RS_MatchingEngine
Partial Public Class DsProGenBo
    Inherits DataSet
    
    Partial Public Class pvLorvoVexPositionMstHstGetDCIHoldingForMaturityDataTable
        Inherits TypedTableBase(Of pvLorvoVexPositionMstHstGetDCIHoldingForMaturityRow)
        
        ''' <summary>
        ''' Builds the table's whole schema: creates each column, adds it to Columns, declares the
        ''' composite key, then applies null and length limits. Columns are added in a fixed order,
        ''' and that order sets each column's ordinal, so inserting a column in the middle shifts
        ''' the index of every column after it. The key has to be declared after the columns it
        ''' names have been added to the table.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' Every column uses MappingType.Element, so XML output writes each value as a child
            ' element of the row rather than as an attribute; the third argument Nothing means no
            ' computed expression.
            Me.columnqMasterFlag = New DataColumn("qMasterFlag", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqMasterFlag)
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
            ' Amount-like columns such as UnitFaceValue and the cost and value columns use
            ' Decimal, while rates, ratios, prices and yields below use Double, so code that
            ' copies values between the two groups must convert explicitly.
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
            Me.columnqBankAccNo = New DataColumn("qBankAccNo", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqBankAccNo)
            ' qIntSector and iDelta are Short, so values outside -32768 to 32767 cannot be stored
            ' in them.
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
            Me.columnExPreAcqSC = New DataColumn("ExPreAcqSC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExPreAcqSC)
            Me.columnPreAcqSC = New DataColumn("PreAcqSC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPreAcqSC)
            Me.columnTestValue = New DataColumn("TestValue", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTestValue)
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
            Me.columnValFlag = New DataColumn("ValFlag", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValFlag)
            Me.columnDuration = New DataColumn("Duration", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDuration)
            Me.columnMaturityProfit = New DataColumn("MaturityProfit", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaturityProfit)
            Me.columnStockCurrency = New DataColumn("StockCurrency", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockCurrency)
            Me.columnqCPCode = New DataColumn("qCPCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCPCode)
            Me.columnqCurrencyPair = New DataColumn("qCurrencyPair", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCurrencyPair)
            Me.columnqDerType = New DataColumn("qDerType", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqDerType)
            Me.columnUnderlyingAsset = New DataColumn("UnderlyingAsset", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnderlyingAsset)
            Me.columnDayCountBasis = New DataColumn("DayCountBasis", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDayCountBasis)
            Me.columnValCode = New DataColumn("ValCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValCode)
            Me.columnqCurrencyCode = New DataColumn("qCurrencyCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCurrencyCode)
            Me.columnqFloatCurrency = New DataColumn("qFloatCurrency", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFloatCurrency)
            Me.columnCapValue = New DataColumn("CapValue", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCapValue)
            Me.columnSecondPrincipal = New DataColumn("SecondPrincipal", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSecondPrincipal)
            ' The final True makes this three-column unique constraint the table's primary key, so
            ' Rows.Find takes values for qMasterFlag, HistoryDate and qMasterID in that order. A
            ' second row that repeats all three values, for example flag 1, the same date and ID
            ' "A", raises ConstraintException, while a row that differs in any one of them is
            ' accepted.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqMasterFlag, Me.columnHistoryDate, Me.columnqMasterID}, true))
            ' From here on, assigning DBNull to any column marked AllowDBNull = False raises
            ' NoNullAllowedException. The columns left nullable are AccruedInterest,
            ' AmortAccreation and every column from StockCurrency onward, so code reading those
            ' must check for null first.
            Me.columnqMasterFlag.AllowDBNull = false
            Me.columnHistoryDate.AllowDBNull = false
            Me.columnqMasterID.AllowDBNull = false
            ' MaxLength makes the table reject a longer string with an ArgumentException. For
            ' example, a four-character qProductType fails the three-character limit set two lines
            ' below.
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
            ' Status holds at most one character, so any status code wider than a single character
            ' is rejected.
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
            Me.columnValGains.AllowDBNull = false
            Me.columnCheckValReturn.AllowDBNull = false
            Me.columnRatio.AllowDBNull = false
            Me.columnPriceCurr.AllowDBNull = false
            Me.columnPurchaseYTM.AllowDBNull = false
            Me.columnValueYTM.AllowDBNull = false
            ' Only the DR and CR account columns for accrued interest and amortisation are
            ' mandatory; the matching amount columns, AccruedInterest and AmortAccreation, have no
            ' such line and stay nullable.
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
            Me.columnqBankAccNo.AllowDBNull = false
            Me.columnqBankAccNo.MaxLength = 20
            Me.columnqIntSector.AllowDBNull = false
            Me.columnqRank.AllowDBNull = false
            Me.columnBoard.AllowDBNull = false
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
            ' The remaining string columns get a length limit but keep AllowDBNull at its default
            ' of True, so a null passes but an over-long value is still rejected.
            Me.columnStockCurrency.MaxLength = 3
            Me.columnqCPCode.MaxLength = 20
            ' qCurrencyPair allows seven characters, one more than two three-character codes
            ' written together with nothing between them.
            Me.columnqCurrencyPair.MaxLength = 7
            Me.columnqDerType.MaxLength = 3
            Me.columnUnderlyingAsset.MaxLength = 50
            Me.columnValCode.MaxLength = 50
            Me.columnqCurrencyCode.MaxLength = 3
            Me.columnqFloatCurrency.MaxLength = 3
        End Sub
        
        ''' <summary>
        ''' Returns a new, detached row carrying this table's schema and default values; it only
        ''' becomes part of the table once it is added to Rows, so constraints are checked then and
        ''' not here.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewpvLorvoVexPositionMstHstGetDCIHoldingForMaturityRow() As pvLorvoVexPositionMstHstGetDCIHoldingForMaturityRow
            ' The cast succeeds because NewRow builds its row through the NewRowFromBuilder
            ' override below.
            Return CType(Me.NewRow,pvLorvoVexPositionMstHstGetDCIHoldingForMaturityRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' The base DataTable calls this for every row it creates, including rows created while
            ' loading or merging data, so every row in the table is of the typed row class.
            Return New pvLorvoVexPositionMstHstGetDCIHoldingForMaturityRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            ' Reports the same row class as NewRowFromBuilder, so the base DataTable and the row
            ' factory agree on the type.
            Return GetType(pvLorvoVexPositionMstHstGetDCIHoldingForMaturityRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' The base is notified first, so the standard RowChanged event fires before the typed
            ' event below.
            MyBase.OnRowChanged(e)
            ' In Visual Basic an event's hidden backing field is named after the event with
            ' "Event" appended; testing it for Nothing skips building the event arguments when no
            ' handler is attached.
            If (Not (Me.pvLorvoVexPositionMstHstGetDCIHoldingForMaturityRowChangedEvent) Is Nothing) Then
                ' Wraps the same row and action in the typed arguments so handlers get a typed row
                ' without casting; e.Action tells them whether the row was added, changed,
                ' committed or rolled back.
                RaiseEvent pvLorvoVexPositionMstHstGetDCIHoldingForMaturityRowChanged(Me, New pvLorvoVexPositionMstHstGetDCIHoldingForMaturityRowChangeEvent(CType(e.Row,pvLorvoVexPositionMstHstGetDCIHoldingForMaturityRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            ' Runs before the change is applied, so a typed handler here sees the row while the
            ' change is still pending, after any handlers of the base RowChanging event.
            MyBase.OnRowChanging(e)
            If (Not (Me.pvLorvoVexPositionMstHstGetDCIHoldingForMaturityRowChangingEvent) Is Nothing) Then
                RaiseEvent pvLorvoVexPositionMstHstGetDCIHoldingForMaturityRowChanging(Me, New pvLorvoVexPositionMstHstGetDCIHoldingForMaturityRowChangeEvent(CType(e.Row,pvLorvoVexPositionMstHstGetDCIHoldingForMaturityRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            ' Fires after the row is marked deleted, so a handler reading ordinary column values
            ' then gets a DeletedRowInaccessibleException; only the Original version can still be
            ' read.
            MyBase.OnRowDeleted(e)
            If (Not (Me.pvLorvoVexPositionMstHstGetDCIHoldingForMaturityRowDeletedEvent) Is Nothing) Then
                RaiseEvent pvLorvoVexPositionMstHstGetDCIHoldingForMaturityRowDeleted(Me, New pvLorvoVexPositionMstHstGetDCIHoldingForMaturityRowChangeEvent(CType(e.Row,pvLorvoVexPositionMstHstGetDCIHoldingForMaturityRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            ' Fires while the row can still be read normally, so this is the point to inspect
            ' values of a row that is about to be deleted.
            MyBase.OnRowDeleting(e)
            If (Not (Me.pvLorvoVexPositionMstHstGetDCIHoldingForMaturityRowDeletingEvent) Is Nothing) Then
                RaiseEvent pvLorvoVexPositionMstHstGetDCIHoldingForMaturityRowDeleting(Me, New pvLorvoVexPositionMstHstGetDCIHoldingForMaturityRowChangeEvent(CType(e.Row,pvLorvoVexPositionMstHstGetDCIHoldingForMaturityRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovepvLorvoVexPositionMstHstGetDCIHoldingForMaturityRow(ByVal row As pvLorvoVexPositionMstHstGetDCIHoldingForMaturityRow)
            ' Rows.Remove takes the row out of the collection instead of only marking it Deleted,
            ' so no pending deletion is left for an update to carry back to a database; use
            ' row.Delete when the deletion must be persisted.
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Called by XML serialization through the XmlSchemaProvider attribute to get the schema
        ''' type of this table. It returns a complex type that lets any XML Schema content come
        ''' first, followed by exactly one diffgram element. As a side effect it puts the owning
        ''' DataSet's schema into xs, so callers must pass a schema set they are willing to have
        ''' changed.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
            Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
            Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
            ' A new DataSet instance is built only to read its namespace and its schema; no data
            ' in it is used.
            Dim ds As DsProGenBo = New DsProGenBo()
            ' Allows any number of elements from the XML Schema namespace, from none up to
            ' Decimal.MaxValue, which stands for unbounded; Lax validation checks them only where
            ' a definition is known.
            Dim any1 As XmlSchemaAny = New XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The diffgram element carries the rows themselves; MinOccurs 1 with the default
            ' MaxOccurs of 1 demands exactly one.
            Dim any2 As XmlSchemaAny = New XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' Fixed attributes pin the table's namespace to that of the DataSet and record the
            ' table class name, so a reader can tell which typed table the XML belongs to.
            Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "pvLorvoVexPositionMstHstGetDCIHoldingForMaturityDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' Adds the DataSet schema only when xs holds no identical schema under the same target
            ' namespace, so calling this for several tables of the same DataSet does not register
            ' the schema more than once.
            Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                ' Two buffers are used: s1 holds the DataSet schema written once, and s2 is
                ' refilled for each candidate schema already in xs.
                Dim s1 As MemoryStream = New MemoryStream()
                Dim s2 As MemoryStream = New MemoryStream()
                Try 
                    Dim schema As XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,XmlSchema)
                        ' Clearing s2 before each write makes its length reflect only the current
                        ' candidate, so the length test below compares like with like.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Schemas of different byte length cannot be equal, so the byte comparison
                        ' runs only when the lengths match.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads both streams in step and stops at the first differing byte or
                            ' at the end of s1. For example, with two 500-byte schemas that differ
                            ' at the 120th byte, the loop stops with s1.Position at 120, which is
                            ' not 500, so the next candidate is tried.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means every byte compared equal, so the
                            ' schema is already registered and the type is returned without adding
                            ' it again; the Finally block still closes both streams.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Closing in Finally releases both memory streams on every path out of the
                    ' Try, including the early return above.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when xs has nothing for the target namespace or no candidate there matched.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class sp_EodPriceCheckIRSDataTable
        Inherits TypedTableBase(Of sp_EodPriceCheckIRSRow)
        
        ''' <summary>
        ''' Each column lives in a private field and is exposed through a read-only property, so
        ''' callers can refer to columns without looking them up by name.
        ''' </summary>
        Private columnqStockCode As DataColumn
        
        Private columnEQTSource As DataColumn
        
        Private columnPassFlag As DataColumn
        
        Private columnMessage As DataColumn
        
        ''' <summary>
        ''' Creates an empty table named sp_EodPriceCheckIRS and sets up its columns.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "sp_EodPriceCheckIRS"
            ' Column setup runs between BeginInit and EndInit, so the table finishes its
            ' initialization only once all columns and settings are in place.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies only the table-level settings of an existing table and not its columns or rows.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Case sensitivity, locale and namespace are copied only where the source table
            ' differs from its DataSet, so settings it shared with its DataSet keep coming from
            ' whatever DataSet this table ends up in. Locales are compared by their string names.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are always copied, whatever the DataSet holds.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Runtime.Serialization.SerializationInfo, ByVal context As Runtime.Serialization.StreamingContext)
            ' The base constructor restores the table from the serialized data first, so InitVars
            ' runs against a table that already has its columns.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qStockCodeColumn() As DataColumn
            Get
                ' Returns the column object itself, which can be passed to row indexers and other
                ' DataColumn-based APIs in place of the column name.
                Return Me.columnqStockCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EQTSourceColumn() As DataColumn
            Get
                Return Me.columnEQTSource
            End Get
        End Property
        
        ''' <summary>
        ''' The Changing and Deleting events fire before the base table applies a change; the
        ''' Changed and Deleted events fire after it.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_EodPriceCheckIRSRowChanging As sp_EodPriceCheckIRSRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_EodPriceCheckIRSRowChanged As sp_EodPriceCheckIRSRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_EodPriceCheckIRSRowDeleting As sp_EodPriceCheckIRSRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_EodPriceCheckIRSRowDeleted As sp_EodPriceCheckIRSRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
