' Defines the typed table that holds one result set of bond position history rows, one field and
' one DataColumn per result column, so callers read and write values through typed members and not
' through untyped indexers. InitClass builds the column set and its constraints, and it must run
' before any row is created, because every column field is read by the rest of the class.
' NewRowFromBuilder makes the base row factory produce the typed row class, which the typed NewRow
' wrapper and the four event overrides then cast to. GetTypedTableSchema is a separate static path
' that describes the table to XML schema consumers and registers the dataset schema in the
' caller's schema set.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Diagnostics
Imports System.Xml
Imports System.Xml.Serialization

Namespace RS_OmgeoAdapter
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class pLorvoVexPositionMstHstSelectBndSPMatDataTable
            Inherits TypedTableBase(Of pLorvoVexPositionMstHstSelectBndSPMatRow)
            
            ''' <summary>
            ''' Creates the 73 columns, stores each in its field and appends it to Columns; the
            ''' append order fixes each column's ordinal, so qMasterFlag is ordinal 0, HistoryDate 1
            ''' and FaceValue 72, and any code that reads ItemArray or indexes columns by position
            ''' depends on this order staying unchanged.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Passing Nothing as the expression makes the column a stored value rather than a
                ' computed one, and MappingType.Element writes it as a child element when the
                ' table is serialized to XML.
                Me.columnqMasterFlag = New DataColumn("qMasterFlag", GetType(Integer), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnqMasterFlag)
                Me.columnHistoryDate = New DataColumn("HistoryDate", GetType(Date), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnHistoryDate)
                Me.columnqMasterID = New DataColumn("qMasterID", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnqMasterID)
                Me.columnqProductType = New DataColumn("qProductType", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnqProductType)
                Me.columnPurchaseDate = New DataColumn("PurchaseDate", GetType(Date), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnPurchaseDate)
                Me.columnMarketValueDate = New DataColumn("MarketValueDate", GetType(Date), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnMarketValueDate)
                Me.columnMaturityDate = New DataColumn("MaturityDate", GetType(Date), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnMaturityDate)
                Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnqStockCode = New DataColumn("qStockCode", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnParcelID = New DataColumn("ParcelID", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnParcelID)
                ' Decimal columns keep exact base-10 values, so sums of these amounts do not pick
                ' up binary rounding; a value assigned from another numeric type is converted to
                ' Decimal on assignment.
                Me.columnUnitFaceValue = New DataColumn("UnitFaceValue", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnUnitFaceValue)
                Me.columnCostSC = New DataColumn("CostSC", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnCostSC)
                Me.columnCostFC = New DataColumn("CostFC", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnCostFC)
                Me.columnDevCostFC = New DataColumn("DevCostFC", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnDevCostFC)
                Me.columnStatus = New DataColumn("Status", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnStatus)
                Me.columnBookValue = New DataColumn("BookValue", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnBookValue)
                Me.columnBookValue1Int = New DataColumn("BookValue1Int", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnBookValue1Int)
                Me.columnMarketValueSC = New DataColumn("MarketValueSC", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnMarketValueSC)
                Me.columnMarketValueFC = New DataColumn("MarketValueFC", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnMarketValueFC)
                Me.columnRefMarketValueFC = New DataColumn("RefMarketValueFC", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnRefMarketValueFC)
                Me.columnLastMarketValue = New DataColumn("LastMarketValue", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnLastMarketValue)
                ' Double columns store binary floating-point values, so a decimal fraction such as
                ' 0.1 is held only approximately and equality tests on these values can fail where
                ' the same test on a Decimal column would pass.
                Me.columnExchgRate = New DataColumn("ExchgRate", GetType(Double), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnExchgRate)
                Me.columnUnrealisedGainsStock = New DataColumn("UnrealisedGainsStock", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnUnrealisedGainsStock)
                Me.columnDRGainsStock = New DataColumn("DRGainsStock", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnDRGainsStock)
                Me.columnCRGainsStock = New DataColumn("CRGainsStock", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnCRGainsStock)
                Me.columnUnrealisedGainsExchg = New DataColumn("UnrealisedGainsExchg", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnUnrealisedGainsExchg)
                Me.columnDRGainsExchg = New DataColumn("DRGainsExchg", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnDRGainsExchg)
                Me.columnCRGainsExchg = New DataColumn("CRGainsExchg", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnCRGainsExchg)
                Me.columnTIncome = New DataColumn("TIncome", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnTIncome)
                Me.columnTRealisedGain = New DataColumn("TRealisedGain", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnTRealisedGain)
                Me.columnTRealisedGainFX = New DataColumn("TRealisedGainFX", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnTRealisedGainFX)
                Me.columnTUnrealisedGainsStock = New DataColumn("TUnrealisedGainsStock", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnTUnrealisedGainsStock)
                Me.columnTUnrealisedGainsExchg = New DataColumn("TUnrealisedGainsExchg", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnTUnrealisedGainsExchg)
                Me.columnValGains = New DataColumn("ValGains", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnValGains)
                Me.columnCheckValReturn = New DataColumn("CheckValReturn", GetType(Double), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnCheckValReturn)
                Me.columnRatio = New DataColumn("Ratio", GetType(Double), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnRatio)
                Me.columnPriceCurr = New DataColumn("PriceCurr", GetType(Double), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnPriceCurr)
                Me.columnPurchaseYTM = New DataColumn("PurchaseYTM", GetType(Double), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnPurchaseYTM)
                Me.columnValueYTM = New DataColumn("ValueYTM", GetType(Double), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnValueYTM)
                Me.columnAccruedInterest = New DataColumn("AccruedInterest", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnAccruedInterest)
                Me.columnDRAccruedInt = New DataColumn("DRAccruedInt", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnDRAccruedInt)
                Me.columnCRAccruedInt = New DataColumn("CRAccruedInt", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnCRAccruedInt)
                Me.columnAmortAccreation = New DataColumn("AmortAccreation", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnAmortAccreation)
                Me.columnDRAmortAccre = New DataColumn("DRAmortAccre", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnDRAmortAccre)
                Me.columnCRAmortAccre = New DataColumn("CRAmortAccre", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnCRAmortAccre)
                Me.columnDiminution = New DataColumn("Diminution", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnDiminution)
                Me.columnDRDiminution = New DataColumn("DRDiminution", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnDRDiminution)
                Me.columnCRDiminution = New DataColumn("CRDiminution", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnCRDiminution)
                Me.columnqBankAccNo = New DataColumn("qBankAccNo", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnqBankAccNo)
                ' Short holds only -32768 to 32767, so assigning a larger integer to this column
                ' fails with a conversion error rather than being truncated.
                Me.columnqIntSector = New DataColumn("qIntSector", GetType(Short), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnqIntSector)
                Me.columnqRank = New DataColumn("qRank", GetType(Double), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnqRank)
                Me.columnBoard = New DataColumn("Board", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnBoard)
                Me.columnCloseCycle = New DataColumn("CloseCycle", GetType(Integer), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnCloseCycle)
                Me.columnLCD = New DataColumn("LCD", GetType(Date), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnLCD)
                Me.columnNCD = New DataColumn("NCD", GetType(Date), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnNCD)
                Me.columnBndCalc_c = New DataColumn("BndCalc_c", GetType(Double), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnBndCalc_c)
                Me.columnExFaceValue = New DataColumn("ExFaceValue", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnExFaceValue)
                Me.columnExPreAcq = New DataColumn("ExPreAcq", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnExPreAcq)
                Me.columnExPreAcqSC = New DataColumn("ExPreAcqSC", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnExPreAcqSC)
                Me.columnPreAcqSC = New DataColumn("PreAcqSC", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnPreAcqSC)
                Me.columnTestValue = New DataColumn("TestValue", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnTestValue)
                Me.columnvaHedgeTagKey = New DataColumn("vaHedgeTagKey", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnvaHedgeTagKey)
                Me.columniMultiEvtFlag = New DataColumn("iMultiEvtFlag", GetType(Integer), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columniMultiEvtFlag)
                Me.columnfPriceMultiple = New DataColumn("fPriceMultiple", GetType(Double), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnfPriceMultiple)
                Me.columnfRefPrice = New DataColumn("fRefPrice", GetType(Double), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnfRefPrice)
                ' Like qIntSector, this is a Short column, so its values must fit in 16 bits.
                Me.columniDelta = New DataColumn("iDelta", GetType(Short), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columniDelta)
                Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' This column is a plain string field like the others; its value comes from
                ' whatever fills the table and is not computed here.
                Me.columnExpr1 = New DataColumn("Expr1", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnExpr1)
                Me.columnCouponNo = New DataColumn("CouponNo", GetType(Integer), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnCouponNo)
                Me.columnCouponDate = New DataColumn("CouponDate", GetType(Date), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnCouponDate)
                Me.columnCouponRate = New DataColumn("CouponRate", GetType(Double), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnCouponRate)
                Me.columnFaceValue = New DataColumn("FaceValue", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnFaceValue)
                ' Every column in this table is declared non-nullable. A row built by
                ' NewpLorvoVexPositionMstHstSelectBndSPMatRow starts with these columns unset. Each
                ' column must therefore get a value before the row is added or its edit is ended,
                ' or the table rejects the row.
                Me.columnqMasterFlag.AllowDBNull = false
                Me.columnHistoryDate.AllowDBNull = false
                Me.columnqMasterID.AllowDBNull = false
                ' MaxLength only limits string columns; assigning a 101-character string to
                ' qMasterID raises an exception at assignment time, before the row reaches any
                ' data store.
                Me.columnqMasterID.MaxLength = 100
                Me.columnqProductType.AllowDBNull = false
                ' With MaxLength 3, "ABC" is accepted and "ABCD" is rejected on assignment.
                Me.columnqProductType.MaxLength = 3
                Me.columnPurchaseDate.AllowDBNull = false
                Me.columnMarketValueDate.AllowDBNull = false
                Me.columnMaturityDate.AllowDBNull = false
                Me.columnqFundCode.AllowDBNull = false
                ' The length limits here and below are checked by the table itself, so a value
                ' that a data source would accept can still be refused if it is longer than the
                ' limit set on the column.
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
                ' Status and Board accept at most one and two characters; an empty string still
                ' passes both the length limit and the non-null rule.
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
                ' The debit and credit string columns share the same 30-character limit, so a
                ' value longer than 30 characters fails in any of them.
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
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                ' KeyInBy is capped at 20 characters, narrower than most other string columns
                ' here.
                Me.columnKeyInBy.MaxLength = 20
                Me.columnExpr1.AllowDBNull = false
                Me.columnExpr1.MaxLength = 50
                Me.columnCouponNo.AllowDBNull = false
                Me.columnCouponDate.AllowDBNull = false
                Me.columnCouponRate.AllowDBNull = false
                Me.columnFaceValue.AllowDBNull = false
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpLorvoVexPositionMstHstSelectBndSPMatRow() As pLorvoVexPositionMstHstSelectBndSPMatRow
                ' NewRow goes through NewRowFromBuilder, so the cast always sees the typed row
                ' class; the row is detached and is not part of the table until the caller adds
                ' it, after filling every non-null column.
                Return CType(Me.NewRow,pLorvoVexPositionMstHstSelectBndSPMatRow)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' The base NewRow calls this hook. Without the override, rows would be plain
                ' DataRow instances, and the casts in NewpLorvoVexPositionMstHstSelectBndSPMatRow and
                ' the event handlers would fail.
                Return New pLorvoVexPositionMstHstSelectBndSPMatRow(builder)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' The base class uses this type when it needs an array of rows, for example from
                ' NewRowArray, so it must stay in step with the class returned by
                ' NewRowFromBuilder.
                Return GetType(pLorvoVexPositionMstHstSelectBndSPMatRow)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base call comes first, so handlers of the untyped RowChanged event run
                ' before the typed event; the null test on the backing event field skips building
                ' the event object when nobody has subscribed.
                MyBase.OnRowChanged(e)
                If (Not (Me.pLorvoVexPositionMstHstSelectBndSPMatRowChangedEvent) Is Nothing) Then
                    ' e.Action tells handlers whether the row was added, changed, committed or
                    ' rolled back, and the cast relies on every row in this table being the typed
                    ' row class.
                    RaiseEvent pLorvoVexPositionMstHstSelectBndSPMatRowChanged(Me, New pLorvoVexPositionMstHstSelectBndSPMatRowChangeEvent(CType(e.Row,pLorvoVexPositionMstHstSelectBndSPMatRow), e.Action))
                End If
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' This fires before the change is committed, so handlers of the typed Changing
                ' event see the row while the proposed change is still pending.
                MyBase.OnRowChanging(e)
                If (Not (Me.pLorvoVexPositionMstHstSelectBndSPMatRowChangingEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexPositionMstHstSelectBndSPMatRowChanging(Me, New pLorvoVexPositionMstHstSelectBndSPMatRowChangeEvent(CType(e.Row,pLorvoVexPositionMstHstSelectBndSPMatRow), e.Action))
                End If
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' By the time this fires the row is marked Deleted, so a handler that reads its
                ' current values gets DeletedRowInaccessibleException and must ask for the
                ' Original version instead.
                MyBase.OnRowDeleted(e)
                If (Not (Me.pLorvoVexPositionMstHstSelectBndSPMatRowDeletedEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexPositionMstHstSelectBndSPMatRowDeleted(Me, New pLorvoVexPositionMstHstSelectBndSPMatRowChangeEvent(CType(e.Row,pLorvoVexPositionMstHstSelectBndSPMatRow), e.Action))
                End If
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' Unlike the Deleted event, this fires while the row is still readable, so
                ' handlers that need the row's current values should use this event.
                MyBase.OnRowDeleting(e)
                If (Not (Me.pLorvoVexPositionMstHstSelectBndSPMatRowDeletingEvent) Is Nothing) Then
                    RaiseEvent pLorvoVexPositionMstHstSelectBndSPMatRowDeleting(Me, New pLorvoVexPositionMstHstSelectBndSPMatRowChangeEvent(CType(e.Row,pLorvoVexPositionMstHstSelectBndSPMatRow), e.Action))
                End If
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepLorvoVexPositionMstHstSelectBndSPMatRow(ByVal row As pLorvoVexPositionMstHstSelectBndSPMatRow)
                ' Rows.Remove takes the row out of the collection entirely instead of marking it
                ' Deleted, so no pending delete remains for a later data-store update; callers
                ' that need the delete recorded should call Delete on the row instead.
                Me.Rows.Remove(row)
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Schema.XmlSchemaSet) As Schema.XmlSchemaComplexType
                ' Builds the XML complex type for this table: a sequence of any number of elements
                ' from the XML Schema namespace (the inline schema) followed by exactly one
                ' element from the diffgram namespace (the row data with its change state), plus
                ' two fixed attributes naming the dataset namespace and this table's type.
                Dim type As Schema.XmlSchemaComplexType = New Schema.XmlSchemaComplexType
                Dim sequence As Schema.XmlSchemaSequence = New Schema.XmlSchemaSequence
                ' A whole new dataset is built on each call only to read its Namespace and schema,
                ' so every call pays the full construction cost of DsProGenBo.
                Dim ds As DsProGenBo = New DsProGenBo
                Dim any1 As Schema.XmlSchemaAny = New Schema.XmlSchemaAny
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue is how XmlSchemaAny expresses an unbounded upper count.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Schema.XmlSchemaAny = New Schema.XmlSchemaAny
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MaxOccurs is left at its default of 1, so together with MinOccurs 1 exactly one
                ' diffgram element is required.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Schema.XmlSchemaAttribute = New Schema.XmlSchemaAttribute
                attribute1.Name = "namespace"
                ' A fixed value means a document that gives a different namespace or table type
                ' name for this element does not match the schema.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Schema.XmlSchemaAttribute = New Schema.XmlSchemaAttribute
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "pLorvoVexPositionMstHstSelectBndSPMatDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The dataset's own schema is what gets registered in xs, so that the complex type
                ' above can refer to the dataset content it describes.
                Dim dsSchema As Schema.XmlSchema = ds.GetSchemaSerializable
                ' When xs already holds schemas for this target namespace, each one is compared
                ' byte for byte with the dataset schema so that an identical copy is not added a
                ' second time.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As IO.MemoryStream = New IO.MemoryStream
                    Dim s2 As IO.MemoryStream = New IO.MemoryStream
                    Try 
                        Dim existingSchema As Schema.XmlSchema = Nothing
                        ' The dataset schema is written to s1 once, while s2 is cleared with
                        ' SetLength(0) and rewritten for each candidate, so a single buffer is
                        ' reused for every comparison.
                        dsSchema.Write(s1)
                        Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            existingSchema = CType(schemas.Current,Schema.XmlSchema)
                            s2.SetLength(0)
                            existingSchema.Write(s2)
                            ' Schemas whose written forms differ in length cannot match, so the
                            ' byte loop runs only when both are, for example, 500 bytes, and a
                            ' 499-byte candidate is skipped at once.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' The loop body is empty because ReadByte advances both streams;
                                ' the loop stops either at the end of s1 or at the first pair of
                                ' bytes that differ.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' When the loop has left s1 at its end, the schemas are treated as
                                ' the same and the type is returned without adding anything to xs.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block runs on the early Return inside the loop as well, so
                        ' both memory streams are closed on every exit path.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' No candidate was treated as identical, or the namespace was absent, so the
                ' dataset schema is added before the type is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
    End Class
    
End Namespace
