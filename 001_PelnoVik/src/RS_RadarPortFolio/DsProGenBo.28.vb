' Defines part of a typed DataSet: the column schema, row factory, typed change events and XML
' schema hook for one table, plus the fields, constructors and events of a second table. The first
' table builds its DataColumns once, in a fixed order that sets their ordinals. NewRowFromBuilder
' ensures that rows made by NewRow are the typed row class, which the typed helpers then cast to.
' Each row change notification goes through the base DataTable handler first and is then raised
' again as a typed event carrying the typed row. GetTypedTableSchema gives XML serialization a
' complex type for the table and registers the DataSet's schema in the caller's XmlSchemaSet
' unless a byte-identical copy is already present.
Imports System.IO
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.Xml.Schema


Namespace RS_RadarPortFolio
Partial Public Class DsProGenBo
    Inherits DataSet
    
    Partial Public Class spGetMissOutMaturedCshHoldingToGenerateMaturityDataTable
        Inherits TypedTableBase(Of spGetMissOutMaturedCshHoldingToGenerateMaturityRow)
        
        ''' <summary>
        ''' Builds the table's schema: it creates every DataColumn, adds it to the base Columns
        ''' collection, and then sets string length limits. Columns get their ordinal positions in
        ''' the order they are added here, so ItemArray values and index-based access follow this
        ''' sequence. Moving, inserting or removing a line shifts the ordinal of every later column.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            ' Each column is created with a name, a CLR type, no computed expression (Nothing) and
            ' MappingType.Element, so it is written as a child element in XML output. The name
            ' string, not the field name, is what name-based lookups and XML use. No column is
            ' marked non-nullable here, so the DataColumn default applies and an unset value stays
            ' DBNull.
            Me.columnqMasterFlag = New DataColumn("qMasterFlag", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqMasterFlag)
            ' Date columns hold DateTime values. Reading an unset one through the untyped indexer
            ' returns DBNull.Value, not a default date, so callers must test for DBNull before
            ' converting.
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
            ' Amounts in this table use Decimal, while rates, ratios and prices further down use
            ' Double. The boxed value returned by the untyped indexer has the column's type, so a
            ' DirectCast must name exactly that type; DirectCast to Decimal on a Double column
            ' fails at run time.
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
            ' ExchgRate is stored as Double, unlike the surrounding Decimal amounts. Any value
            ' assigned through the column is converted to Double, which cannot hold every decimal
            ' fraction exactly.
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
            ' qIntSector is a Short (Int16) column. Assigning a number outside -32768..32767 fails
            ' during the conversion to the column type instead of being truncated.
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
            Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            Me.columnExpr1 = New DataColumn("Expr1", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr1)
            Me.columnqEqtLink = New DataColumn("qEqtLink", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqEqtLink)
            Me.columnqBndLink = New DataColumn("qBndLink", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqBndLink)
            Me.columnqCshLink = New DataColumn("qCshLink", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCshLink)
            Me.columnqDerLink = New DataColumn("qDerLink", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqDerLink)
            Me.columnISINCode = New DataColumn("ISINCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnISINCode)
            Me.columnqAssetClass = New DataColumn("qAssetClass", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqAssetClass)
            Me.columnStockName = New DataColumn("StockName", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockName)
            Me.columnDescription = New DataColumn("Description", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnExpr2 = New DataColumn("Expr2", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr2)
            Me.columnIssuedSize = New DataColumn("IssuedSize", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIssuedSize)
            Me.columnqIssuerCode = New DataColumn("qIssuerCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqIssuerCode)
            Me.columnqKLSESector = New DataColumn("qKLSESector", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqKLSESector)
            ' Expr1, Expr2 and Expr3 are ordinary stored columns with different types (String,
            ' String, Short). The expression argument is Nothing, so none of them is computed.
            Me.columnExpr3 = New DataColumn("Expr3", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr3)
            Me.columnqAssetAccType = New DataColumn("qAssetAccType", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqAssetAccType)
            Me.columnStockCurrency = New DataColumn("StockCurrency", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockCurrency)
            Me.columnqCountryID = New DataColumn("qCountryID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCountryID)
            Me.columnInactive = New DataColumn("Inactive", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInactive)
            Me.columnStockCycle = New DataColumn("StockCycle", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockCycle)
            Me.columnLowCostMV = New DataColumn("LowCostMV", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLowCostMV)
            Me.columnListedFlag = New DataColumn("ListedFlag", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnListedFlag)
            Me.columnIslamicFlag = New DataColumn("IslamicFlag", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIslamicFlag)
            Me.columnSecKeyInDate = New DataColumn("SecKeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSecKeyInDate)
            Me.columnSecKeyInBy = New DataColumn("SecKeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSecKeyInBy)
            Me.columnqCshLink1 = New DataColumn("qCshLink1", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCshLink1)
            Me.columnqCPCode = New DataColumn("qCPCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCPCode)
            Me.columnqCshType = New DataColumn("qCshType", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCshType)
            Me.columnForeignBnk = New DataColumn("ForeignBnk", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForeignBnk)
            Me.columnBasis = New DataColumn("Basis", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBasis)
            Me.columnCshMstAccruedValuation = New DataColumn("CshMstAccruedValuation", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCshMstAccruedValuation)
            ' MaxLength is set only on String columns; every other column keeps the default of -1,
            ' meaning no limit. For String columns, assigning a longer value throws an
            ' ArgumentException. For example, a 16-character value in qFundCode (limit 15) is
            ' rejected and the row keeps its previous value.
            Me.columnqMasterID.MaxLength = 100
            ' qProductType accepts at most 3 characters, so "ABC" is stored and "ABCD" is refused
            ' on assignment.
            Me.columnqProductType.MaxLength = 3
            Me.columnqFundCode.MaxLength = 15
            Me.columnqStockCode.MaxLength = 50
            Me.columnParcelID.MaxLength = 50
            ' Status has a limit of 1, so only a single character or an empty string can be
            ' stored.
            Me.columnStatus.MaxLength = 1
            Me.columnDRGainsStock.MaxLength = 30
            Me.columnCRGainsStock.MaxLength = 30
            Me.columnDRGainsExchg.MaxLength = 30
            Me.columnCRGainsExchg.MaxLength = 30
            Me.columnDRAccruedInt.MaxLength = 30
            Me.columnCRAccruedInt.MaxLength = 30
            Me.columnDRAmortAccre.MaxLength = 30
            Me.columnCRAmortAccre.MaxLength = 30
            Me.columnDRDiminution.MaxLength = 30
            Me.columnCRDiminution.MaxLength = 30
            Me.columnqBankAccNo.MaxLength = 20
            ' Board and qCountryID (below) allow 2 characters, and StockCurrency, qAssetAccType,
            ' Expr2 and qCshType allow 3. Values longer than these limits fail as soon as they are
            ' assigned, not when the data is saved.
            Me.columnBoard.MaxLength = 2
            Me.columnvaHedgeTagKey.MaxLength = 30
            Me.columnKeyInBy.MaxLength = 20
            Me.columnExpr1.MaxLength = 50
            Me.columnqEqtLink.MaxLength = 50
            Me.columnqBndLink.MaxLength = 50
            Me.columnqCshLink.MaxLength = 50
            Me.columnqDerLink.MaxLength = 50
            Me.columnISINCode.MaxLength = 50
            Me.columnqAssetClass.MaxLength = 10
            ' Description (500) and StockName (200) have the largest limits in the table. The
            ' DR/CR columns all share a limit of 30.
            Me.columnStockName.MaxLength = 200
            Me.columnDescription.MaxLength = 500
            Me.columnExpr2.MaxLength = 3
            Me.columnqIssuerCode.MaxLength = 20
            Me.columnqAssetAccType.MaxLength = 3
            Me.columnStockCurrency.MaxLength = 3
            Me.columnqCountryID.MaxLength = 2
            Me.columnSecKeyInBy.MaxLength = 20
            Me.columnqCshLink1.MaxLength = 50
            Me.columnqCPCode.MaxLength = 20
            Me.columnqCshType.MaxLength = 3
        End Sub
        
        ''' <summary>
        ''' Returns a new, detached row with this table's schema, already cast to the typed row
        ''' class. The row is not in Rows until it is added.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewspGetMissOutMaturedCshHoldingToGenerateMaturityRow() As spGetMissOutMaturedCshHoldingToGenerateMaturityRow
            ' The cast cannot fail because NewRow builds its row through the NewRowFromBuilder
            ' override below, which always creates the typed row class.
            Return CType(Me.NewRow,spGetMissOutMaturedCshHoldingToGenerateMaturityRow)
        End Function
        
        ''' <summary>
        ''' Called by the base DataTable whenever it needs a row instance (NewRow, Load, merges).
        ''' Creating the typed row here is what lets every row in this table be cast to the typed
        ''' class.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New spGetMissOutMaturedCshHoldingToGenerateMaturityRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base DataTable which row class this table uses. The base class relies on it
        ''' when it creates row arrays or works with the table's row type.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(spGetMissOutMaturedCshHoldingToGenerateMaturityRow)
        End Function
        
        ''' <summary>
        ''' Handles a row change after it has been applied. Calling MyBase first lets handlers of
        ''' the untyped RowChanged event run before the typed event is raised.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' The implicit ...Event field holds the delegates attached to the typed event, so the
            ' typed argument object is created only when at least one handler is attached.
            If (Not (Me.spGetMissOutMaturedCshHoldingToGenerateMaturityRowChangedEvent) Is Nothing) Then
                ' The event arguments wrap the same row object, cast to the typed class, together
                ' with the DataRowAction (for example Add, Change or Commit) from the base
                ' arguments.
                RaiseEvent spGetMissOutMaturedCshHoldingToGenerateMaturityRowChanged(Me, New spGetMissOutMaturedCshHoldingToGenerateMaturityRowChangeEvent(CType(e.Row,spGetMissOutMaturedCshHoldingToGenerateMaturityRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Runs before a change is applied. An exception thrown by a handler of either the base
        ''' RowChanging event or the typed event stops the change.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.spGetMissOutMaturedCshHoldingToGenerateMaturityRowChangingEvent) Is Nothing) Then
                RaiseEvent spGetMissOutMaturedCshHoldingToGenerateMaturityRowChanging(Me, New spGetMissOutMaturedCshHoldingToGenerateMaturityRowChangeEvent(CType(e.Row,spGetMissOutMaturedCshHoldingToGenerateMaturityRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Follows the same order as OnRowChanged: the base RowDeleted handlers run first, then the
        ''' typed event is raised. After a Delete, the row's current values can no longer be read,
        ''' so handlers must not read them.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.spGetMissOutMaturedCshHoldingToGenerateMaturityRowDeletedEvent) Is Nothing) Then
                RaiseEvent spGetMissOutMaturedCshHoldingToGenerateMaturityRowDeleted(Me, New spGetMissOutMaturedCshHoldingToGenerateMaturityRowChangeEvent(CType(e.Row,spGetMissOutMaturedCshHoldingToGenerateMaturityRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Runs before a row is deleted. An exception thrown by a handler cancels the deletion.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.spGetMissOutMaturedCshHoldingToGenerateMaturityRowDeletingEvent) Is Nothing) Then
                RaiseEvent spGetMissOutMaturedCshHoldingToGenerateMaturityRowDeleting(Me, New spGetMissOutMaturedCshHoldingToGenerateMaturityRowChangeEvent(CType(e.Row,spGetMissOutMaturedCshHoldingToGenerateMaturityRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove deletes the row and accepts that deletion immediately, so the row is
        ''' detached and no pending delete is left for a later update. To keep the delete pending,
        ''' use Delete on the row instead.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemovespGetMissOutMaturedCshHoldingToGenerateMaturityRow(ByVal row As spGetMissOutMaturedCshHoldingToGenerateMaturityRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Called by XML serialization to describe this table as a complex type: an open sequence
        ''' of XSD content followed by diffgram content, with fixed namespace and tableTypeName
        ''' attributes. It also makes sure the enclosing DataSet schema is present in xs, adding it
        ''' only when no identical schema for that target namespace is already registered.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
            Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
            Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
            ' A new DsProGenBo is created on each call, only to read its Namespace and its
            ' serializable schema.
            Dim ds As DsProGenBo = New DsProGenBo()
            ' The first wildcard accepts any number of elements from the XML Schema namespace
            ' (MinOccurs 0), with lax validation.
            Dim any1 As XmlSchemaAny = New XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue as MaxOccurs stands for an unbounded count in XmlSchemaParticle.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The second wildcard requires diffgram content: MinOccurs is 1 and MaxOccurs keeps
            ' its default of 1.
            Dim any2 As XmlSchemaAny = New XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' A fixed attribute forces the namespace attribute to equal the DataSet's Namespace,
            ' so XML with a different value does not match this type.
            Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            ' The tableTypeName attribute is fixed to this table class's name.
            Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "spGetMissOutMaturedCshHoldingToGenerateMaturityDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
            ' The byte comparison below runs only when xs already holds at least one schema with
            ' the same target namespace. Otherwise the schema is added directly.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As MemoryStream = New MemoryStream()
                Dim s2 As MemoryStream = New MemoryStream()
                Try 
                    Dim schema As XmlSchema = Nothing
                    ' The DataSet's schema is serialized once into s1. Each candidate schema is
                    ' then serialized into s2 and compared with it.
                    dsSchema.Write(s1)
                    ' Several schemas can share one target namespace, so every one of them is
                    ' checked until an identical one is found.
                    Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,XmlSchema)
                        ' Truncating s2 lets the same stream be reused for each candidate, so
                        ' leftover bytes from a longer earlier schema cannot affect the
                        ' comparison.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Schemas of different serialized length cannot be identical, so the byte
                        ' loop runs only on equal lengths. For example, 1200 bytes against 1180
                        ' moves straight on to the next candidate.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' All the work is in the loop condition: each pass reads one byte from
                            ' each stream and stops at the end of s1 or at the first mismatch.
                            ' Because the lengths are equal, s2 cannot run out first.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means the bytes matched. For example, with
                            ' two 1200-byte schemas differing at byte 40, the loop stops with
                            ' Position 41, so the candidate is skipped; only a full match returns
                            ' early without adding a duplicate.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block also runs when Return type exits from inside the Try, so
                    ' both memory streams are closed on every path.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no schema in xs had the target namespace, or when none was
            ' byte-identical. In the second case xs then holds more than one schema for that
            ' namespace.
            xs.Add(dsSchema)
            ' The same complex type is returned whether the DataSet schema was added or already
            ' present.
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class sp_GetBloombergIntegrationPositionDataTable
        Inherits TypedTableBase(Of sp_GetBloombergIntegrationPositionRow)
        
        ''' <summary>
        ''' Each field holds one DataColumn of this table so that typed members can reach the column
        ''' without looking it up by name.
        ''' </summary>
        Private columnPortfolio_Name As DataColumn
        
        Private columnISIN As DataColumn
        
        Private columnSecurity As DataColumn
        
        Private columnSedol As DataColumn
        
        Private columnCusip As DataColumn
        
        Private columnSecurity_Name As DataColumn
        
        Private columnPosition As DataColumn
        
        Private columnWeight As DataColumn
        
        Private columnMarket_Price As DataColumn
        
        Private columnCost_Price As DataColumn
        
        Private columnAs_of_Date As DataColumn
        
        Private columnNew_Classification As DataColumn
        
        Private columnPortfolio_Name_2 As DataColumn
        
        ''' <summary>
        ''' Creates an empty table named sp_GetBloombergIntegrationPosition with its columns already
        ''' set up.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' TableName is set before the columns are built, so the name is already in place when
            ' InitClass runs.
            Me.TableName = "sp_GetBloombergIntegrationPosition"
            ' BeginInit and EndInit bracket InitClass, so the table applies its column set-up as
            ' one unit when EndInit is called.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Creates a typed table that takes its settings from an existing DataTable. Rows and
        ''' columns are not copied. table.DataSet is read without a check, so table must already
        ''' belong to a DataSet.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when the source table overrides
            ' its DataSet's value. Where they match, this table keeps the inherited setting.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their ToString names. For example, "en-US" on the table and
            ' "en-GB" on the DataSet differ, so the table's locale is copied.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied every time, whatever the DataSet's values are.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Deserialization constructor. The base DataTable constructor restores the table from the
        ''' serialization info.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            MyBase.New(info, context)
            ' InitVars runs in place of InitClass because the columns were already restored by the
            ' base constructor and must not be created again.
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Typed counterpart of the base RowChanging event, declared with the table's own handler
        ''' delegate type.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event sp_GetBloombergIntegrationPositionRowChanging As sp_GetBloombergIntegrationPositionRowChangeEventHandler
        
        ''' <summary>
        ''' Typed counterpart of the base RowChanged event, using the same handler delegate type as
        ''' RowChanging.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event sp_GetBloombergIntegrationPositionRowChanged As sp_GetBloombergIntegrationPositionRowChangeEventHandler
        
        ''' <summary>
        ''' Typed counterpart of the base RowDeleting event for this table.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event sp_GetBloombergIntegrationPositionRowDeleting As sp_GetBloombergIntegrationPositionRowChangeEventHandler
        
        ''' <summary>
        ''' Typed counterpart of the base RowDeleted event; all four events on this table share one
        ''' handler delegate type.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event sp_GetBloombergIntegrationPositionRowDeleted As sp_GetBloombergIntegrationPositionRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
