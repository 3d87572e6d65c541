' Defines the schema and row handling for two typed tables nested in the DsProGenBo dataset. For
' pvLorvoVexPositionMstExtHstDataTable, InitClass builds the columns, sets a three-column primary
' key, makes every column non-nullable and caps string lengths. The row-factory overrides make
' every row the table creates a pvLorvoVexPositionMstExtHstRow, and the four row-event overrides
' pass base events on to typed events. GetTypedTableSchema describes the table for XML
' serialization and adds the dataset schema to the caller's set only if an identical copy is not
' already there. pvLorvoVexDailyTrialBalanceMstGetGSTDataTable contributes three constructors: one
' for a new table, one copying another table's settings, and one for deserialization.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.Xml.Schema


Namespace RS_MatchingEngine
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class pvLorvoVexPositionMstExtHstDataTable
            Inherits TypedTableBase(Of pvLorvoVexPositionMstExtHstRow)

            ''' <summary>
            ''' Builds the table's schema in a fixed order, because each column's position in the
            ''' table is its position in this sequence. All columns use MappingType.Element, so each
            ''' is written as a child element in XML, and none is given an expression, so every
            ''' value is stored rather than computed. The constraint is added only after all its key
            ''' columns are in the table, because a constraint can only reference columns that
            ''' already belong to it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The first three columns (qMasterFlag, HistoryDate, qMasterID) form the composite
                ' key declared after the column list.
                Me.columnqMasterFlag = New DataColumn("qMasterFlag", GetType(System.Int32), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnqMasterFlag)
                Me.columnHistoryDate = New DataColumn("HistoryDate", GetType(System.DateTime), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnHistoryDate)
                Me.columnqMasterID = New DataColumn("qMasterID", GetType(System.String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnqMasterID)
                Me.columnqProductType = New DataColumn("qProductType", GetType(System.String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnqProductType)
                Me.columnPurchaseDate = New DataColumn("PurchaseDate", GetType(System.DateTime), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnPurchaseDate)
                Me.columnMarketValueDate = New DataColumn("MarketValueDate", GetType(System.DateTime), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnMarketValueDate)
                Me.columnMaturityDate = New DataColumn("MaturityDate", GetType(System.DateTime), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnMaturityDate)
                Me.columnqFundCode = New DataColumn("qFundCode", GetType(System.String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnqStockCode = New DataColumn("qStockCode", GetType(System.String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnParcelID = New DataColumn("ParcelID", GetType(System.String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnParcelID)
                ' Money-like amounts such as UnitFaceValue use Decimal. Rates, ratios and yields
                ' further down, such as ExchgRate and PurchaseYTM, use Double. Values assigned to
                ' these columns are converted to the column type, so a Double rate multiplied into
                ' a Decimal amount needs an explicit conversion in calling code.
                Me.columnUnitFaceValue = New DataColumn("UnitFaceValue", GetType(System.Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnUnitFaceValue)
                Me.columnCostSC = New DataColumn("CostSC", GetType(System.Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnCostSC)
                Me.columnCostFC = New DataColumn("CostFC", GetType(System.Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnCostFC)
                Me.columnDevCostFC = New DataColumn("DevCostFC", GetType(System.Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnDevCostFC)
                Me.columnStatus = New DataColumn("Status", GetType(System.String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnStatus)
                Me.columnBookValue = New DataColumn("BookValue", GetType(System.Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnBookValue)
                Me.columnBookValue1Int = New DataColumn("BookValue1Int", GetType(System.Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnBookValue1Int)
                Me.columnMarketValueSC = New DataColumn("MarketValueSC", GetType(System.Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnMarketValueSC)
                Me.columnMarketValueFC = New DataColumn("MarketValueFC", GetType(System.Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnMarketValueFC)
                Me.columnRefMarketValueFC = New DataColumn("RefMarketValueFC", GetType(System.Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnRefMarketValueFC)
                Me.columnLastMarketValue = New DataColumn("LastMarketValue", GetType(System.Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnLastMarketValue)
                Me.columnExchgRate = New DataColumn("ExchgRate", GetType(System.Double), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnExchgRate)
                Me.columnUnrealisedGainsStock = New DataColumn("UnrealisedGainsStock", GetType(System.Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnUnrealisedGainsStock)
                Me.columnDRGainsStock = New DataColumn("DRGainsStock", GetType(System.String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnDRGainsStock)
                Me.columnCRGainsStock = New DataColumn("CRGainsStock", GetType(System.String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnCRGainsStock)
                Me.columnUnrealisedGainsExchg = New DataColumn("UnrealisedGainsExchg", GetType(System.Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnUnrealisedGainsExchg)
                Me.columnDRGainsExchg = New DataColumn("DRGainsExchg", GetType(System.String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnDRGainsExchg)
                Me.columnCRGainsExchg = New DataColumn("CRGainsExchg", GetType(System.String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnCRGainsExchg)
                Me.columnTIncome = New DataColumn("TIncome", GetType(System.Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnTIncome)
                Me.columnTRealisedGain = New DataColumn("TRealisedGain", GetType(System.Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnTRealisedGain)
                Me.columnTRealisedGainFX = New DataColumn("TRealisedGainFX", GetType(System.Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnTRealisedGainFX)
                Me.columnTUnrealisedGainsStock = New DataColumn("TUnrealisedGainsStock", GetType(System.Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnTUnrealisedGainsStock)
                Me.columnTUnrealisedGainsExchg = New DataColumn("TUnrealisedGainsExchg", GetType(System.Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnTUnrealisedGainsExchg)
                Me.columnValGains = New DataColumn("ValGains", GetType(System.Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnValGains)
                Me.columnCheckValReturn = New DataColumn("CheckValReturn", GetType(System.Double), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnCheckValReturn)
                Me.columnRatio = New DataColumn("Ratio", GetType(System.Double), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnRatio)
                Me.columnPriceCurr = New DataColumn("PriceCurr", GetType(System.Double), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnPriceCurr)
                Me.columnPurchaseYTM = New DataColumn("PurchaseYTM", GetType(System.Double), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnPurchaseYTM)
                Me.columnValueYTM = New DataColumn("ValueYTM", GetType(System.Double), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnValueYTM)
                Me.columnAccruedInterest = New DataColumn("AccruedInterest", GetType(System.Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnAccruedInterest)
                Me.columnDRAccruedInt = New DataColumn("DRAccruedInt", GetType(System.String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnDRAccruedInt)
                Me.columnCRAccruedInt = New DataColumn("CRAccruedInt", GetType(System.String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnCRAccruedInt)
                Me.columnAmortAccreation = New DataColumn("AmortAccreation", GetType(System.Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnAmortAccreation)
                Me.columnDRAmortAccre = New DataColumn("DRAmortAccre", GetType(System.String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnDRAmortAccre)
                Me.columnCRAmortAccre = New DataColumn("CRAmortAccre", GetType(System.String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnCRAmortAccre)
                Me.columnDiminution = New DataColumn("Diminution", GetType(System.Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnDiminution)
                Me.columnDRDiminution = New DataColumn("DRDiminution", GetType(System.String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnDRDiminution)
                Me.columnCRDiminution = New DataColumn("CRDiminution", GetType(System.String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnCRDiminution)
                Me.columnqBankAccNo = New DataColumn("qBankAccNo", GetType(System.String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnqBankAccNo)
                ' qIntSector and iDelta are Int16 columns, so only values from -32768 to 32767 can
                ' be stored there. A value such as 40000 fails conversion when it is assigned.
                Me.columnqIntSector = New DataColumn("qIntSector", GetType(System.Int16), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnqIntSector)
                Me.columnqRank = New DataColumn("qRank", GetType(System.Double), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnqRank)
                Me.columnBoard = New DataColumn("Board", GetType(System.String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnBoard)
                Me.columnCloseCycle = New DataColumn("CloseCycle", GetType(System.Int32), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnCloseCycle)
                ' LCD and NCD are DateTime columns. Like every other column here they are marked
                ' non-nullable below, so a row cannot be added until both hold a date.
                Me.columnLCD = New DataColumn("LCD", GetType(System.DateTime), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnLCD)
                Me.columnNCD = New DataColumn("NCD", GetType(System.DateTime), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnNCD)
                Me.columnBndCalc_c = New DataColumn("BndCalc_c", GetType(System.Double), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnBndCalc_c)
                Me.columnExFaceValue = New DataColumn("ExFaceValue", GetType(System.Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnExFaceValue)
                Me.columnExPreAcq = New DataColumn("ExPreAcq", GetType(System.Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnExPreAcq)
                Me.columnExPreAcqSC = New DataColumn("ExPreAcqSC", GetType(System.Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnExPreAcqSC)
                Me.columnPreAcqSC = New DataColumn("PreAcqSC", GetType(System.Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnPreAcqSC)
                Me.columnTestValue = New DataColumn("TestValue", GetType(System.Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnTestValue)
                Me.columnvaHedgeTagKey = New DataColumn("vaHedgeTagKey", GetType(System.String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnvaHedgeTagKey)
                Me.columniMultiEvtFlag = New DataColumn("iMultiEvtFlag", GetType(System.Int32), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columniMultiEvtFlag)
                Me.columnfPriceMultiple = New DataColumn("fPriceMultiple", GetType(System.Double), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnfPriceMultiple)
                Me.columnfRefPrice = New DataColumn("fRefPrice", GetType(System.Double), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnfRefPrice)
                Me.columniDelta = New DataColumn("iDelta", GetType(System.Int16), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columniDelta)
                Me.columnValFlag = New DataColumn("ValFlag", GetType(System.Int32), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnValFlag)
                Me.columnDuration = New DataColumn("Duration", GetType(System.Double), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnDuration)
                Me.columnMaturityProfit = New DataColumn("MaturityProfit", GetType(System.Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnMaturityProfit)
                Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(System.DateTime), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(System.String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                Me.columnqLoanAccCode = New DataColumn("qLoanAccCode", GetType(System.String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnqLoanAccCode)
                Me.columnIntEarned = New DataColumn("IntEarned", GetType(System.Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnIntEarned)
                Me.columnIntPaid = New DataColumn("IntPaid", GetType(System.Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnIntPaid)
                Me.columnIntCapitalise = New DataColumn("IntCapitalise", GetType(System.Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnIntCapitalise)
                Me.columnPenaltyIntPaid = New DataColumn("PenaltyIntPaid", GetType(System.Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnPenaltyIntPaid)
                Me.columnExpensePaid = New DataColumn("ExpensePaid", GetType(System.Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnExpensePaid)
                ' Passing True makes this unique constraint the table's primary key over
                ' (qMasterFlag, HistoryDate, qMasterID). For example, adding a second row with
                ' flag 1, the same HistoryDate and ID "A" raises a ConstraintException, while
                ' changing any one of the three values lets it in. Rows.Find also works on this
                ' key, in this column order.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqMasterFlag, Me.columnHistoryDate, Me.columnqMasterID}, true))
                ' Every column in this table is set to AllowDBNull = False, and none has a default
                ' value. A row from NewpvLorvoVexPositionMstExtHstRow therefore starts with DBNull
                ' everywhere, and every column must be set before the row is added, or a
                ' NoNullAllowedException is raised.
                Me.columnqMasterFlag.AllowDBNull = false
                Me.columnHistoryDate.AllowDBNull = false
                Me.columnqMasterID.AllowDBNull = false
                ' MaxLength limits string columns by character count, and assigning a longer
                ' string raises an ArgumentException. For example, qProductType allows 3
                ' characters, so "ABC" is accepted and "ABCD" is rejected.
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
                ' Status holds at most one character, so any status code stored here must be a
                ' single letter or digit.
                Me.columnStatus.AllowDBNull = false
                Me.columnStatus.MaxLength = 1
                Me.columnBookValue.AllowDBNull = false
                Me.columnBookValue1Int.AllowDBNull = false
                Me.columnMarketValueSC.AllowDBNull = false
                Me.columnMarketValueFC.AllowDBNull = false
                Me.columnRefMarketValueFC.AllowDBNull = false
                Me.columnLastMarketValue.AllowDBNull = false
                Me.columnExchgRate.AllowDBNull = false
                Me.columnUnrealisedGainsStock.AllowDBNull = false
                ' The DR and CR string columns each allow up to 30 characters, and every pair is
                ' non-nullable. An empty string meets the non-null rule where DBNull would not.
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
                ' qBankAccNo allows up to 20 characters and Board up to 2. A longer value is
                ' rejected on assignment, not trimmed.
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
                ' vaHedgeTagKey is a non-nullable string of up to 30 characters, so even rows
                ' without a value must hold an empty string.
                Me.columnvaHedgeTagKey.AllowDBNull = false
                Me.columnvaHedgeTagKey.MaxLength = 30
                Me.columniMultiEvtFlag.AllowDBNull = false
                Me.columnfPriceMultiple.AllowDBNull = false
                Me.columnfRefPrice.AllowDBNull = false
                Me.columniDelta.AllowDBNull = false
                Me.columnValFlag.AllowDBNull = false
                Me.columnDuration.AllowDBNull = false
                Me.columnMaturityProfit.AllowDBNull = false
                ' KeyInDate and KeyInBy are required like every other column, so code that adds
                ' rows must supply both; KeyInBy is capped at 20 characters.
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 20
                Me.columnqLoanAccCode.AllowDBNull = false
                Me.columnqLoanAccCode.MaxLength = 15
                Me.columnIntEarned.AllowDBNull = false
                Me.columnIntPaid.AllowDBNull = false
                Me.columnIntCapitalise.AllowDBNull = false
                Me.columnPenaltyIntPaid.AllowDBNull = false
                Me.columnExpensePaid.AllowDBNull = false
            End Sub

            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpvLorvoVexPositionMstExtHstRow() As pvLorvoVexPositionMstExtHstRow
                ' NewRow goes through NewRowFromBuilder below, which is why this cast always
                ' succeeds. The row comes back detached: it gets the table's schema but is not in
                ' Rows until Rows.Add is called, and the null and key rules are checked at that
                ' point.
                Return CType(Me.NewRow,pvLorvoVexPositionMstExtHstRow)
            End Function

            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' DataTable calls this whenever it needs a new row, both for NewRow and when
                ' loading data. Every row in this table is therefore a
                ' pvLorvoVexPositionMstExtHstRow.
                Return New pvLorvoVexPositionMstExtHstRow(builder)
            End Function

            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Reports the typed row class to the DataTable base, which uses it when it creates
                ' arrays of rows, for example in Select.
                Return GetType(pvLorvoVexPositionMstExtHstRow)
            End Function

            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base call comes first, so DataTable-level RowChanged handlers run before the
                ' typed event. The typed event is raised only when a handler is attached, and the
                ' cast holds because NewRowFromBuilder creates every row in this table.
                MyBase.OnRowChanged(e)
                If (Not (Me.pvLorvoVexPositionMstExtHstRowChangedEvent) Is Nothing) Then
                    RaiseEvent pvLorvoVexPositionMstExtHstRowChanged(Me, New pvLorvoVexPositionMstExtHstRowChangeEvent(CType(e.Row,pvLorvoVexPositionMstExtHstRow), e.Action))
                End If
            End Sub

            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' Raised before the change is committed. An exception thrown by a handler
                ' therefore stops the add or edit, just as it does for a base RowChanging handler.
                MyBase.OnRowChanging(e)
                If (Not (Me.pvLorvoVexPositionMstExtHstRowChangingEvent) Is Nothing) Then
                    RaiseEvent pvLorvoVexPositionMstExtHstRowChanging(Me, New pvLorvoVexPositionMstExtHstRowChangeEvent(CType(e.Row,pvLorvoVexPositionMstExtHstRow), e.Action))
                End If
            End Sub

            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' By the time this runs, the row is in the Deleted state. Handlers must read its
                ' values with DataRowVersion.Original, because reading the current version throws
                ' a DeletedRowInaccessibleException.
                MyBase.OnRowDeleted(e)
                If (Not (Me.pvLorvoVexPositionMstExtHstRowDeletedEvent) Is Nothing) Then
                    RaiseEvent pvLorvoVexPositionMstExtHstRowDeleted(Me, New pvLorvoVexPositionMstExtHstRowChangeEvent(CType(e.Row,pvLorvoVexPositionMstExtHstRow), e.Action))
                End If
            End Sub

            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' Runs before the row is marked deleted, so handlers can still read its current
                ' values here.
                MyBase.OnRowDeleting(e)
                If (Not (Me.pvLorvoVexPositionMstExtHstRowDeletingEvent) Is Nothing) Then
                    RaiseEvent pvLorvoVexPositionMstExtHstRowDeleting(Me, New pvLorvoVexPositionMstExtHstRowChangeEvent(CType(e.Row,pvLorvoVexPositionMstExtHstRow), e.Action))
                End If
            End Sub

            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepvLorvoVexPositionMstExtHstRow(ByVal row As pvLorvoVexPositionMstExtHstRow)
                ' Rows.Remove takes the row out of the table at once instead of marking it
                ' Deleted, so no deletion remains for a later update to send. A row that is not in
                ' this table causes an ArgumentException.
                Me.Rows.Remove(row)
            End Sub

            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
                ' Returns the XML schema type for this table when it is serialized. The type is a
                ' sequence with any number of elements from the XML Schema namespace, meaning the
                ' inline schema, followed by one element from the diffgram namespace, meaning the
                ' data. Two fixed attributes name the dataset namespace and the table type.
                Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
                Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
                ' A new DsProGenBo is created only to read its Namespace and its serializable
                ' schema. No data from it is used.
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As XmlSchemaAny = New XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue for MaxOccurs puts no upper limit on the number of schema
                ' elements before the data.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As XmlSchemaAny = New XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MinOccurs 1 and the default MaxOccurs of 1 require exactly one diffgram element
                ' in the sequence.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "pvLorvoVexPositionMstExtHstDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' Before adding the dataset schema, the code checks whether the set already holds
                ' a schema with the same target namespace. Only then does it compare their
                ' contents.
                Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try
                        Dim schema As XmlSchema = Nothing
                        dsSchema.Write(s1)
                        ' Looks only at the schemas registered under the dataset's namespace,
                        ' writing each one out in turn for comparison with the dataset schema held
                        ' in s1.
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,XmlSchema)
                            ' s2 is cleared before each candidate is written, so a longer earlier
                            ' schema cannot leave trailing bytes behind to spoil the comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Comparing lengths first is a quick filter: only schemas of the same
                            ' written size are compared byte by byte.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0

                                ' Each pass of the loop reads one byte from each stream. It stops
                                ' at the end of s1 or at the first byte that differs.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))


                                Loop
                                ' Reaching the end of s1 means every byte matched. The set already
                                ' holds this exact schema, so it is returned without being added a
                                ' second time.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If

                        Loop
                    Finally
                        ' The Finally block closes both streams on every path, including the early
                        ' Return inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace is absent or no registered schema is byte-identical.
                ' In the second case the set ends up holding more than one schema for the same
                ' target namespace.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class

        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class pvLorvoVexDailyTrialBalanceMstGetGSTDataTable
            Inherits TypedTableBase(Of pvLorvoVexDailyTrialBalanceMstGetGSTRow)

            ''' <summary>
            ''' Sets the table name first and then runs InitClass between BeginInit and EndInit. The
            ''' table stays in initialization mode while its schema is set up and is finished off by
            ''' EndInit.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "pvLorvoVexDailyTrialBalanceMstGetGST"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub

            ''' <summary>
            ''' Copies only settings from an existing table, not columns or rows. table.DataSet is
            ''' read without a check, so the table passed in must belong to a dataset, or a
            ''' NullReferenceException is raised.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only where the source table
                ' differs from its dataset. For example, a case-sensitive table in a
                ' case-insensitive dataset passes on True, while matching values are left unset so
                ' they keep following the owning dataset. Locales are compared by their names.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are always copied, whatever the dataset holds.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub

            ''' <summary>
            ''' Used when the table is deserialized. The base constructor restores the table from
            ''' the SerializationInfo, and InitVars runs afterwards. InitClass is not called here,
            ''' so the columns come from the serialized data rather than being built again.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub

        End Class

    End Class

End Namespace
