' Defines the schema and typed row plumbing for two tables of the DsProGenBo DataSet: a wide
' holding-history table, and a narrower settlement table whose column fields, constructors and row
' events are declared here. For the holding table, InitClass builds every column, the composite
' key and the null and length rules, and it must run before any row is created. Every row is
' produced through NewRowFromBuilder, so all rows are of the typed row class and each is checked
' against those rules when added. Row changes go first to the base DataTable and are then raised
' again as typed events that carry the cast row. GetTypedTableSchema lets XML serialization
' describe the table by pointing at the whole DataSet schema, and it adds that schema to the
' caller's set only when no matching copy is already there.
Option Strict Off
Option Explicit On

Imports System.Xml.Serialization

Namespace RS_CashService
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class pvLorvoVexPositionMstHstGetEqtImpairmentHoldingDataTable
            Inherits TypedTableBase(Of pvLorvoVexPositionMstHstGetEqtImpairmentHoldingRow)
            
            ''' <summary>
            ''' Creates the columns in a fixed order, then adds the unique key, then sets the null
            ''' and length rules. The creation order becomes each column's ordinal in Columns, so
            ''' inserting or moving a column shifts the index of every column after it for any code
            ''' that reads by position. Every column uses MappingType.Element, so each one is
            ''' written as a child element, not an attribute, when the table goes to XML. This must
            ''' run only once per instance, because adding a column whose name already exists in the
            ''' collection throws.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Private Sub InitClass()
                ' qMasterFlag, HistoryDate and qMasterID are the three columns of the composite
                ' key added after all columns exist.
                Me.columnqMasterFlag = New DataColumn("qMasterFlag", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqMasterFlag)
                Me.columnHistoryDate = New DataColumn("HistoryDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnHistoryDate)
                Me.columnqMasterID = New DataColumn("qMasterID", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqMasterID)
                Me.columnqProductType = New DataColumn("qProductType", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqProductType)
                Me.columnPurchaseDate = New DataColumn("PurchaseDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPurchaseDate)
                Me.columnMarketValueDate = New DataColumn("MarketValueDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMarketValueDate)
                Me.columnMaturityDate = New DataColumn("MaturityDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMaturityDate)
                Me.columnqFundCode = New DataColumn("qFundCode", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnqStockCode = New DataColumn("qStockCode", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnParcelID = New DataColumn("ParcelID", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnParcelID)
                ' Money and quantity amounts from here on are Decimal, which keeps exact base-10
                ' values for sums and comparisons.
                Me.columnUnitFaceValue = New DataColumn("UnitFaceValue", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnitFaceValue)
                Me.columnCostSC = New DataColumn("CostSC", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCostSC)
                Me.columnCostFC = New DataColumn("CostFC", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCostFC)
                Me.columnDevCostFC = New DataColumn("DevCostFC", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDevCostFC)
                Me.columnStatus = New DataColumn("Status", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStatus)
                Me.columnBookValue = New DataColumn("BookValue", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBookValue)
                Me.columnBookValue1Int = New DataColumn("BookValue1Int", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBookValue1Int)
                Me.columnMarketValueSC = New DataColumn("MarketValueSC", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMarketValueSC)
                Me.columnMarketValueFC = New DataColumn("MarketValueFC", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMarketValueFC)
                Me.columnRefMarketValueFC = New DataColumn("RefMarketValueFC", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRefMarketValueFC)
                Me.columnLastMarketValue = New DataColumn("LastMarketValue", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLastMarketValue)
                ' ExchgRate is Double, unlike the Decimal amounts around it, so its values carry
                ' binary floating-point rounding. With Option Strict Off, multiplying it by a
                ' Decimal converts implicitly and gives no compile-time warning.
                Me.columnExchgRate = New DataColumn("ExchgRate", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExchgRate)
                Me.columnUnrealisedGainsStock = New DataColumn("UnrealisedGainsStock", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnrealisedGainsStock)
                ' Each DR/CR column pair here and further down is a String column, capped at 30
                ' characters below.
                Me.columnDRGainsStock = New DataColumn("DRGainsStock", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDRGainsStock)
                Me.columnCRGainsStock = New DataColumn("CRGainsStock", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCRGainsStock)
                Me.columnUnrealisedGainsExchg = New DataColumn("UnrealisedGainsExchg", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnrealisedGainsExchg)
                Me.columnDRGainsExchg = New DataColumn("DRGainsExchg", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDRGainsExchg)
                Me.columnCRGainsExchg = New DataColumn("CRGainsExchg", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCRGainsExchg)
                Me.columnTIncome = New DataColumn("TIncome", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTIncome)
                Me.columnTRealisedGain = New DataColumn("TRealisedGain", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTRealisedGain)
                Me.columnTRealisedGainFX = New DataColumn("TRealisedGainFX", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTRealisedGainFX)
                Me.columnTUnrealisedGainsStock = New DataColumn("TUnrealisedGainsStock", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTUnrealisedGainsStock)
                Me.columnTUnrealisedGainsExchg = New DataColumn("TUnrealisedGainsExchg", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTUnrealisedGainsExchg)
                Me.columnValGains = New DataColumn("ValGains", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnValGains)
                ' CheckValReturn, Ratio, PriceCurr and the two YTM columns are Double, so equality
                ' tests on them are affected by floating-point rounding.
                Me.columnCheckValReturn = New DataColumn("CheckValReturn", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCheckValReturn)
                Me.columnRatio = New DataColumn("Ratio", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRatio)
                Me.columnPriceCurr = New DataColumn("PriceCurr", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPriceCurr)
                Me.columnPurchaseYTM = New DataColumn("PurchaseYTM", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPurchaseYTM)
                Me.columnValueYTM = New DataColumn("ValueYTM", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnValueYTM)
                Me.columnAccruedInterest = New DataColumn("AccruedInterest", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAccruedInterest)
                Me.columnDRAccruedInt = New DataColumn("DRAccruedInt", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDRAccruedInt)
                Me.columnCRAccruedInt = New DataColumn("CRAccruedInt", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCRAccruedInt)
                Me.columnAmortAccreation = New DataColumn("AmortAccreation", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAmortAccreation)
                Me.columnDRAmortAccre = New DataColumn("DRAmortAccre", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDRAmortAccre)
                Me.columnCRAmortAccre = New DataColumn("CRAmortAccre", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCRAmortAccre)
                Me.columnDiminution = New DataColumn("Diminution", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDiminution)
                Me.columnDRDiminution = New DataColumn("DRDiminution", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDRDiminution)
                Me.columnCRDiminution = New DataColumn("CRDiminution", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCRDiminution)
                Me.columnqBankAccNo = New DataColumn("qBankAccNo", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqBankAccNo)
                ' qIntSector is Int16, so only values from -32768 to 32767 fit, and assigning a
                ' larger number fails on conversion.
                Me.columnqIntSector = New DataColumn("qIntSector", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqIntSector)
                Me.columnqRank = New DataColumn("qRank", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqRank)
                Me.columnBoard = New DataColumn("Board", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBoard)
                Me.columnCloseCycle = New DataColumn("CloseCycle", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCloseCycle)
                ' LCD and NCD are DateTime columns and are made non-nullable below, like the other
                ' dates.
                Me.columnLCD = New DataColumn("LCD", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLCD)
                Me.columnNCD = New DataColumn("NCD", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNCD)
                Me.columnBndCalc_c = New DataColumn("BndCalc_c", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBndCalc_c)
                Me.columnExFaceValue = New DataColumn("ExFaceValue", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExFaceValue)
                Me.columnExPreAcq = New DataColumn("ExPreAcq", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExPreAcq)
                Me.columnExPreAcqSC = New DataColumn("ExPreAcqSC", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExPreAcqSC)
                Me.columnPreAcqSC = New DataColumn("PreAcqSC", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPreAcqSC)
                Me.columnTestValue = New DataColumn("TestValue", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTestValue)
                ' vaHedgeTagKey is a String column limited to 30 characters and made non-nullable
                ' below.
                Me.columnvaHedgeTagKey = New DataColumn("vaHedgeTagKey", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnvaHedgeTagKey)
                Me.columniMultiEvtFlag = New DataColumn("iMultiEvtFlag", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columniMultiEvtFlag)
                Me.columnfPriceMultiple = New DataColumn("fPriceMultiple", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnfPriceMultiple)
                Me.columnfRefPrice = New DataColumn("fRefPrice", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnfRefPrice)
                ' iDelta is Int16 like qIntSector and has the same -32768 to 32767 range.
                Me.columniDelta = New DataColumn("iDelta", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columniDelta)
                Me.columnValFlag = New DataColumn("ValFlag", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnValFlag)
                Me.columnDuration = New DataColumn("Duration", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDuration)
                Me.columnMaturityProfit = New DataColumn("MaturityProfit", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMaturityProfit)
                Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' StockName and StockCurrency are the last two columns and the only ones never set
                ' to AllowDBNull false, so they stay nullable and get only length caps of 200 and
                ' 3.
                Me.columnStockName = New DataColumn("StockName", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStockName)
                Me.columnStockCurrency = New DataColumn("StockCurrency", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStockCurrency)
                ' The final True makes this the table's primary key, so PrimaryKey becomes
                ' (qMasterFlag, HistoryDate, qMasterID) and Rows.Find takes values in that order.
                ' While constraints are enforced, adding a second row with flag 1, the same
                ' HistoryDate and qMasterID "A1" throws ConstraintException. A row that differs in
                ' any one of the three columns is accepted.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqMasterFlag, Me.columnHistoryDate, Me.columnqMasterID}, true))
                ' A primary key already forbids nulls in its columns, so these three lines restate
                ' that rule for the key columns.
                Me.columnqMasterFlag.AllowDBNull = false
                Me.columnHistoryDate.AllowDBNull = false
                Me.columnqMasterID.AllowDBNull = false
                ' MaxLength is checked when a value is assigned. A qMasterID longer than 100
                ' characters is rejected with an exception rather than truncated.
                Me.columnqMasterID.MaxLength = 100
                Me.columnqProductType.AllowDBNull = false
                ' qProductType holds at most 3 characters, so a 4-character code is rejected on
                ' assignment.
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
                ' Status is limited to one character.
                Me.columnStatus.MaxLength = 1
                Me.columnBookValue.AllowDBNull = false
                Me.columnBookValue1Int.AllowDBNull = false
                Me.columnMarketValueSC.AllowDBNull = false
                Me.columnMarketValueFC.AllowDBNull = false
                Me.columnRefMarketValueFC.AllowDBNull = false
                Me.columnLastMarketValue.AllowDBNull = false
                Me.columnExchgRate.AllowDBNull = false
                Me.columnUnrealisedGainsStock.AllowDBNull = false
                ' All twelve DR/CR columns share the same 30-character cap and must not be null.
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
                ' qBankAccNo is limited to 20 characters.
                Me.columnqBankAccNo.AllowDBNull = false
                Me.columnqBankAccNo.MaxLength = 20
                Me.columnqIntSector.AllowDBNull = false
                Me.columnqRank.AllowDBNull = false
                Me.columnBoard.AllowDBNull = false
                ' Board is limited to 2 characters.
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
                ' vaHedgeTagKey is non-nullable, so every row must supply some value for it.
                Me.columnvaHedgeTagKey.AllowDBNull = false
                Me.columnvaHedgeTagKey.MaxLength = 30
                Me.columniMultiEvtFlag.AllowDBNull = false
                Me.columnfPriceMultiple.AllowDBNull = false
                Me.columnfRefPrice.AllowDBNull = false
                Me.columniDelta.AllowDBNull = false
                Me.columnValFlag.AllowDBNull = false
                Me.columnDuration.AllowDBNull = false
                Me.columnMaturityProfit.AllowDBNull = false
                ' No column is given a DefaultValue. Adding a row that leaves any of these
                ' non-nullable columns as DBNull therefore fails, so a caller must fill all of
                ' them, including KeyInDate and KeyInBy, before Rows.Add.
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 20
                ' These two caps are the only rules on StockName and StockCurrency, so null values
                ' pass for both.
                Me.columnStockName.MaxLength = 200
                Me.columnStockCurrency.MaxLength = 3
            End Sub
            
            ''' <summary>
            ''' Returns a new detached typed row that follows this table's schema. It becomes part
            ''' of the table only once it is passed to Rows.Add.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Function NewpvLorvoVexPositionMstHstGetEqtImpairmentHoldingRow() As pvLorvoVexPositionMstHstGetEqtImpairmentHoldingRow
                ' NewRow builds its row through the NewRowFromBuilder override, so the cast to the
                ' typed row cannot fail here.
                Return CType(Me.NewRow,pvLorvoVexPositionMstHstGetEqtImpairmentHoldingRow)
            End Function
            
            ''' <summary>
            ''' The base table calls this every time it creates a row, including when it loads or
            ''' merges data, so every row in Rows is of the typed class.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' The builder ties the new row to this table's columns, so the row is not valid
                ' for any other table.
                Return New pvLorvoVexPositionMstHstGetEqtImpairmentHoldingRow(builder)
            End Function
            
            ''' <summary>
            ''' Gives the base the row class to use when it builds typed row arrays.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(pvLorvoVexPositionMstHstGetEqtImpairmentHoldingRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base call comes first, so untyped RowChanged handlers run before the typed
                ' event.
                MyBase.OnRowChanged(e)
                ' The cast is safe because NewRowFromBuilder produces every row. The typed event
                ' passes on e.Action unchanged, so handlers can tell an add from a change or a
                ' commit.
                RaiseEvent pvLorvoVexPositionMstHstGetEqtImpairmentHoldingRowChanged(Me, New pvLorvoVexPositionMstHstGetEqtImpairmentHoldingRowChangeEvent(CType(e.Row,pvLorvoVexPositionMstHstGetEqtImpairmentHoldingRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' RowChanging handlers run before the edit is applied, so a handler that throws
                ' here stops the edit from being stored.
                MyBase.OnRowChanging(e)
                ' The typed Changing event fires after the base Changing handlers and with the
                ' same Action.
                RaiseEvent pvLorvoVexPositionMstHstGetEqtImpairmentHoldingRowChanging(Me, New pvLorvoVexPositionMstHstGetEqtImpairmentHoldingRowChangeEvent(CType(e.Row,pvLorvoVexPositionMstHstGetEqtImpairmentHoldingRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' By the time Deleted fires, the row's state is Deleted.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' Handlers of the typed Deleted event that read current field values get a
                ' DeletedRowInaccessibleException and must read DataRowVersion.Original instead.
                MyBase.OnRowDeleted(e)
                RaiseEvent pvLorvoVexPositionMstHstGetEqtImpairmentHoldingRowDeleted(Me, New pvLorvoVexPositionMstHstGetEqtImpairmentHoldingRowChangeEvent(CType(e.Row,pvLorvoVexPositionMstHstGetEqtImpairmentHoldingRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' Deleting fires while the row's values can still be read, so handlers that need
                ' the row's data should use this event rather than Deleted.
                MyBase.OnRowDeleting(e)
                RaiseEvent pvLorvoVexPositionMstHstGetEqtImpairmentHoldingRowDeleting(Me, New pvLorvoVexPositionMstHstGetEqtImpairmentHoldingRowChangeEvent(CType(e.Row,pvLorvoVexPositionMstHstGetEqtImpairmentHoldingRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Removes the row at once instead of marking it deleted.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Sub RemovepvLorvoVexPositionMstHstGetEqtImpairmentHoldingRow(ByVal row As pvLorvoVexPositionMstHstGetEqtImpairmentHoldingRow)
                ' Rows.Remove detaches the row right away. Unlike row.Delete, this leaves no
                ' Deleted row behind for AcceptChanges or a data adapter to act on.
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Supplies the XML schema type named by XmlSchemaProviderAttribute. The type is a
            ''' sequence of wildcards plus two fixed attributes, and the real column definitions
            ''' come from the DataSet schema, which this method places into xs at most once per
            ''' matching copy.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A new DsProGenBo is created only to read its Namespace and its serializable
                ' schema; the caller's own data is not touched.
                Dim ds As DsProGenBo = New DsProGenBo()
                ' The first wildcard allows any number of XML Schema elements, from zero up to
                ' Decimal.MaxValue, with lax validation, so an inline schema can come before the
                ' data.
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard requires exactly one element from the DataSet diffgram
                ' namespace. MinOccurs is 1 and MaxOccurs keeps its default of 1, so the
                ' serialized table must carry a diffgram.
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' The fixed namespace and tableTypeName attributes record which DataSet namespace
                ' and which table class this type stands for.
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "pvLorvoVexPositionMstHstGetEqtImpairmentHoldingDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The DataSet schema describes every table of DsProGenBo, and the type built above
                ' refers to it through these attributes.
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' If xs holds nothing under this target namespace, the comparison is skipped and
                ' the schema is added directly.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' The new schema is written once to s1 and then compared as raw bytes with
                        ' each schema already stored under the same namespace.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' s2 is emptied before each candidate is written, so bytes from an
                            ' earlier, longer schema cannot remain in it.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas of different byte lengths cannot match, so the byte loop
                            ' runs only when both streams have the same length.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Each pass reads one byte from each stream, and the loop stops at
                                ' the first unequal pair or at the end of s1. With two 500-byte
                                ' streams that first differ at index 120, the loop exits with
                                ' s1.Position at 121, which is not 500, so the next stored schema
                                ' is tried.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 is treated as a match. The type is
                                ' returned without adding a duplicate schema, and Finally still
                                ' closes both streams.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block runs on the early Return as well as when the loop ends
                        ' normally, so both memory streams are closed on every path out of the
                        ' Try.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' This is reached when no stored schema under the namespace matched, or when the
                ' namespace was absent. The DataSet schema is added so the returned type's
                ' attributes have a schema to resolve against.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class pLorvoVexPositionTranSettMasterDetailSelectDataTable
            Inherits TypedTableBase(Of pLorvoVexPositionTranSettMasterDetailSelectRow)
            
            ''' <summary>
            ''' Each field holds one column of this table. qFundCode, qStockCode and UnitFaceValue
            ''' share names with columns of the holding table, but they are separate DataColumn
            ''' objects, since a column can belong to only one table.
            ''' </summary>
            Private columnqEventTrxID As DataColumn
            
            Private columnqTrnCode As DataColumn
            
            Private columnqFundCode As DataColumn
            
            Private columnqStockCode As DataColumn
            
            Private columnTradeDate As DataColumn
            
            Private columnSettleID As DataColumn
            
            ''' <summary>
            ''' SCNetProceed and SettCurrency sit next to each other and are separate columns from
            ''' UnitFaceValue.
            ''' </summary>
            Private columnSCNetProceed As DataColumn
            
            Private columnSettCurrency As DataColumn
            
            Private columnUnitFaceValue As DataColumn
            
            Private columnAccDate As DataColumn
            
            ''' <summary>
            ''' Builds an empty table with its columns in place.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' TableName is set before InitClass runs, so the columns are created on a table
                ' that already has its final name.
                Me.TableName = "pLorvoVexPositionTranSettMasterDetailSelect"
                ' BeginInit and EndInit bracket the column setup, so the table defers its
                ' initialisation-time checks until all columns are in place.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Creates a table that copies only table-level settings from an existing DataTable,
            ''' with no columns or rows.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' The source table must belong to a DataSet, because table.DataSet is read
                ' directly here and in the next two checks.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locale is compared by culture name and copied only when it differs from the
                ' DataSet's. A table already on the DataSet's culture therefore keeps following
                ' the DataSet instead of holding its own copy. CaseSensitive and Namespace follow
                ' the same rule.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied without any comparison.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Used when the table is deserialized.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                ' The base constructor restores the columns and data from the stream, so InitVars
                ' is called here instead of InitClass, which would try to add the columns a second
                ' time.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Typed row events that callers can subscribe to for this table, one for each stage of
            ''' a row change or deletion.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event pLorvoVexPositionTranSettMasterDetailSelectRowChanging As pLorvoVexPositionTranSettMasterDetailSelectRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event pLorvoVexPositionTranSettMasterDetailSelectRowChanged As pLorvoVexPositionTranSettMasterDetailSelectRowChangeEventHandler
            
            ''' <summary>
            ''' Deleting and Deleted form the pair raised around a row deletion, in that order.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event pLorvoVexPositionTranSettMasterDetailSelectRowDeleting As pLorvoVexPositionTranSettMasterDetailSelectRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event pLorvoVexPositionTranSettMasterDetailSelectRowDeleted As pLorvoVexPositionTranSettMasterDetailSelectRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
