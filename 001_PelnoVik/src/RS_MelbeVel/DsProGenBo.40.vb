' Holds part of DsProGenBo, a typed ADO.NET DataSet with two nested typed tables. For the first
' table, InitClass sets out a fixed sequence of typed columns, a composite primary key and
' per-column null and length rules. Its overrides make the base DataTable create, cast and report
' rows as the typed row class, so row creation, removal and the four row events all pass through
' DataTable's own machinery. GetTypedTableSchema builds the XML schema type for the table and
' registers the dataset schema in the caller's XmlSchemaSet only when no byte-identical copy is
' already there. The second table, sp_EodExchangeCheckDCIDataTable, can be built fresh, copied
' from another table's settings or deserialized, and it declares its own typed row events.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.ServiceModel
Imports System.Xml.Schema

Namespace RS_MelbeVel
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class pvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStockDataTable
            Inherits TypedTableBase(Of pvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStockRow)
            
            ''' <summary>
            ''' Builds the table's whole schema in one pass: each column is created and added, then
            ''' the key constraint, then the null and length rules. Columns get their ordinals from
            ''' the order of the Columns.Add calls, so inserting or reordering a column here changes
            ''' every later ordinal and the column order used for XML and positional access.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Each column is constructed with a null expression and MappingType.Element, so it
                ' is a plain stored value that is written as a child element in XML rather than as
                ' an attribute or a computed column.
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
                ' ExchgRate and several other price, yield and ratio columns are Double while the
                ' money amounts are Decimal. Option Strict Off lets callers assign across these
                ' types implicitly, so a Double rate multiplied into a Decimal amount is converted
                ' at run time rather than rejected at compile time.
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
                Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                Me.columnTranPrice = New DataColumn("TranPrice", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTranPrice)
                Me.columnSettCurrency = New DataColumn("SettCurrency", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSettCurrency)
                Me.columnWSPrice = New DataColumn("WSPrice", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnWSPrice)
                Me.columnValCode = New DataColumn("ValCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnValCode)
                Me.columnContractNote = New DataColumn("ContractNote", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnContractNote)
                ' The final True makes this unique constraint the table's primary key over
                ' qMasterFlag, HistoryDate and qMasterID together. Rows may share any one or two
                ' of these values, but adding a second row whose three values all match an
                ' existing row raises a ConstraintException. Rows.Find on this table therefore
                ' takes these three values in this order.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqMasterFlag, Me.columnHistoryDate, Me.columnqMasterID}, true))
                ' With AllowDBNull False, and no default value given when the column was created,
                ' a new row starts as DBNull in this column. Adding it to Rows or ending its edit
                ' fails with NoNullAllowedException unless the caller has set a value, so every
                ' such column must be filled before the row is added.
                Me.columnqMasterFlag.AllowDBNull = false
                Me.columnHistoryDate.AllowDBNull = false
                Me.columnqMasterID.AllowDBNull = false
                ' MaxLength applies only to the string columns. Assigning a longer string is
                ' rejected with an exception at the moment of assignment and is not truncated. For
                ' example, qProductType allows 3 characters, so a four-character value fails,
                ' while qMasterID accepts up to 100.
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
                Me.columnCostSC.AllowDBNull = false
                Me.columnCostFC.AllowDBNull = false
                Me.columnDevCostFC.AllowDBNull = false
                ' Status is a required one-character string, so any empty-string value passes the
                ' length check but a two-character code does not.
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
                ' The DR/CR pairs for gains, accrued interest, amortisation and diminution all
                ' share the same rule: each value is required and is at most 30 characters.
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
                ' SettCurrency, ValCode and ContractNote have length limits but no AllowDBNull
                ' line, so they keep the default and accept DBNull. Together with UnitFaceValue,
                ' TranPrice and WSPrice, which also have no AllowDBNull line, these are the six
                ' columns that a new row may leave empty.
                Me.columnSettCurrency.MaxLength = 3
                Me.columnValCode.MaxLength = 50
                Me.columnContractNote.MaxLength = 20
            End Sub
            
            ''' <summary>
            ''' NewRow creates the object through the NewRowFromBuilder override below, so this cast
            ''' to the typed row always succeeds. The returned row is detached: it is not part of
            ''' Rows until the caller adds it, and the primary key and non-null checks run only at
            ''' that point.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStockRow() As pvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStockRow
                Return CType(Me.NewRow,pvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStockRow)
            End Function
            
            ''' <summary>
            ''' DataTable calls this factory whenever it needs a row object, whether from NewRow,
            ''' from loading or from merging. Returning the typed class here is what lets every cast
            ''' to the typed row in this class succeed. Returning a plain DataRow instead would make
            ''' those casts throw InvalidCastException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New pvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStockRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base DataTable which row class to use when it allocates arrays of rows,
            ''' for example for Select results, so those arrays hold the typed row class and not
            ''' plain DataRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(pvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStockRow)
            End Function
            
            ''' <summary>
            ''' The base handler runs first, so the generic RowChanged subscribers are notified
            ''' before the typed event. The typed event then passes the same row and the same
            ''' DataRowAction, cast to the typed row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                RaiseEvent pvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStockRowChanged(Me, New pvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStockRowChangeEvent(CType(e.Row,pvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStockRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' RowChanging is raised before a proposed value is committed. An exception thrown by a
            ''' handler of either the base event or this typed event propagates out of the
            ''' assignment or add and cancels the change.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                RaiseEvent pvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStockRowChanging(Me, New pvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStockRowChangeEvent(CType(e.Row,pvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStockRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' By the time RowDeleted fires, the row's state is Deleted. A handler that reads its
            ''' fields with the default version gets DeletedRowInaccessibleException and must ask
            ''' for DataRowVersion.Original instead.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                RaiseEvent pvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStockRowDeleted(Me, New pvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStockRowChangeEvent(CType(e.Row,pvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStockRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' RowDeleting fires while the row still holds its current values, so handlers that
            ''' need the data of the row being removed should read it here rather than in the
            ''' deleted event.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                RaiseEvent pvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStockRowDeleting(Me, New pvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStockRowChangeEvent(CType(e.Row,pvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStockRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the collection entirely, and the row's data is
            ''' lost. Calling Delete on the row instead only marks it Deleted until AcceptChanges,
            ''' so use Delete when the removal must be seen later as a pending change. The deleting
            ''' and deleted events above fire in either case.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStockRow(ByVal row As pvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStockRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Serves as the XML schema provider for this table type. It returns a complex type
            ''' whose content is an optional inline XSD schema followed by a required diffgram, plus
            ''' two fixed attributes naming the dataset namespace and the table type. As a side
            ''' effect, it makes sure xs holds the full DsProGenBo schema that the type refers to.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
                Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
                Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
                ' A throwaway DsProGenBo instance is created only to read its Namespace and its
                ' serializable schema. Nothing else about it is used.
                Dim ds As DsProGenBo = New DsProGenBo()
                ' The first wildcard admits any number of elements from the XML Schema namespace,
                ' from zero up to Decimal.MaxValue, which stands for an unbounded count. Lax
                ' processing means they are validated only if a matching declaration is known.
                Dim any1 As XmlSchemaAny = New XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard requires at least one diffgram element. Its MaxOccurs is
                ' left at the default of 1, so exactly one is expected after the optional schema.
                Dim any2 As XmlSchemaAny = New XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' FixedValue pins the attribute to the dataset's namespace, so a document that
                ' carries a different namespace value for this attribute does not validate against
                ' the type.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "pvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStockDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
                ' Contains only matches on target namespace, and several schemas can share one
                ' namespace, so a match here is not enough. The code goes on to compare the full
                ' serialized text of each candidate against the dataset schema before deciding
                ' whether anything needs to be added.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As XmlSchema = Nothing
                        ' The dataset schema is serialized once into s1. Each candidate is then
                        ' serialized into s2 and compared with it, so this write happens only once
                        ' however many candidates there are.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,XmlSchema)
                            ' Truncating s2 lets one stream be reused for every candidate. Without
                            ' it, bytes from a longer earlier schema would remain after a shorter
                            ' one and distort both the length test and the byte comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Equal length is checked first, so the byte-by-byte scan runs only
                            ' for candidates that could possibly be identical. Both streams are
                            ' then rewound to the start because writing left them positioned at
                            ' the end.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Each test reads one byte from each stream and stops at the first
                                ' pair that differs. For two 10-byte schemas that differ at index
                                ' 3, the reads leave s1 at position 4, not 10, so the candidate is
                                ' rejected and the next one is tried.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched, so an identical
                                ' schema is already registered. The type is returned without
                                ' adding a second copy, whose repeated global declarations would
                                ' collide when the schema set is compiled.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block also runs on the early Return inside the loop, so both
                        ' memory streams are closed whichever way the comparison ends.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' This is reached when no schema shares the target namespace, or when none of
                ' those that do is byte-identical. In either case the dataset schema is added, so
                ' the type returned below always has its referenced schema available in xs.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class sp_EodExchangeCheckDCIDataTable
            Inherits TypedTableBase(Of sp_EodExchangeCheckDCIRow)
            
            ''' <summary>
            ''' One DataColumn field per column of this table, five in all, for StockCurrency,
            ''' CurrencyPair, PassFlag, Message and FXSource.
            ''' </summary>
            Private columnStockCurrency As DataColumn
            
            Private columnCurrencyPair As DataColumn
            
            Private columnPassFlag As DataColumn
            
            Private columnMessage As DataColumn
            
            Private columnFXSource As DataColumn
            
            ''' <summary>
            ''' The table name is set before InitClass. BeginInit and EndInit bracket the set-up so
            ''' that constraint and expression checks are deferred until the whole schema is in
            ''' place. The name "sp_EodExchangeCheckDCI" is the key under which the table is looked
            ''' up in a dataset's Tables collection and the element name used for its rows in XML.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "sp_EodExchangeCheckDCI"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies only table-level settings from an existing table, not its columns or rows.
            ''' CaseSensitive, Locale and Namespace are set only when they differ from the source
            ''' dataset's values, so otherwise this table keeps inheriting them instead of being
            ''' pinned to a copy. Locales are compared by their ToString names. The source table
            ''' must belong to a dataset, because table.DataSet is dereferenced without a check.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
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
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' The base DataTable constructor restores the table's contents from the serialization
            ''' info. InitVars runs only after that, once the restored columns exist.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' These four events are the typed counterparts of the base DataTable row events and
            ''' carry an sp_EodExchangeCheckDCIRow instead of a plain DataRow. Handlers are attached
            ''' with AddHandler or WithEvents in the usual way.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_EodExchangeCheckDCIRowChanging As sp_EodExchangeCheckDCIRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_EodExchangeCheckDCIRowChanged As sp_EodExchangeCheckDCIRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_EodExchangeCheckDCIRowDeleting As sp_EodExchangeCheckDCIRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_EodExchangeCheckDCIRowDeleted As sp_EodExchangeCheckDCIRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
