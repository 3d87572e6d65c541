' Defines part of a typed DataSet with two nested table types. The first table's InitClass builds
' a fixed, ordered set of typed columns with string length limits. That table also creates typed
' rows, re-raises the base DataTable row events as typed events, and publishes an XML schema for
' itself. NewRow reaches NewRowFromBuilder through the base class, so the rows it creates are the
' typed row class. When the schema is published, the containing DataSet's schema is added to the
' caller's schema set only if no byte-identical schema with the same target namespace is already
' there. The second table type sets its name and settings through three constructors and declares
' its own typed row events.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace RS_JALVIVIK
Partial Public Class DsProGenBo
    Inherits DataSet
    
    Partial Public Class spGetMissOutMaturedCshHoldingToGenerateMaturityDataTable
        Inherits TypedTableBase(Of spGetMissOutMaturedCshHoldingToGenerateMaturityRow)
        
        ''' <summary>
        ''' Builds the table's column set. Each DataColumn is created with a name, a CLR type, no
        ''' expression (Nothing, so nothing is computed) and MappingType.Element, so it is written
        ''' to XML as a child element. The order of the Columns.Add calls fixes each column's
        ''' ordinal, so moving or inserting a line shifts the ordinal of every column after it.
        ''' Column names are what DataRow lookups by name and XML or loaded data match against. They
        ''' must stay distinct, because adding a duplicate name to a DataColumnCollection throws
        ''' DuplicateNameException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' Columns are left at the DataColumn defaults of AllowDBNull True and no DefaultValue,
            ' so a new row holds DBNull in this and each later column until it is assigned.
            Me.columnqMasterFlag = New DataColumn("qMasterFlag", GetType(Global.System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqMasterFlag)
            ' The DateTime columns (HistoryDate, PurchaseDate, MarketValueDate, MaturityDate and
            ' others below) carry no DateTimeMode setting here, so they use the DataColumn default
            ' for date handling during serialization.
            Me.columnHistoryDate = New DataColumn("HistoryDate", GetType(Global.System.DateTime), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHistoryDate)
            Me.columnqMasterID = New DataColumn("qMasterID", GetType(Global.System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqMasterID)
            Me.columnqProductType = New DataColumn("qProductType", GetType(Global.System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqProductType)
            Me.columnPurchaseDate = New DataColumn("PurchaseDate", GetType(Global.System.DateTime), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPurchaseDate)
            Me.columnMarketValueDate = New DataColumn("MarketValueDate", GetType(Global.System.DateTime), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMarketValueDate)
            Me.columnMaturityDate = New DataColumn("MaturityDate", GetType(Global.System.DateTime), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaturityDate)
            Me.columnqFundCode = New DataColumn("qFundCode", GetType(Global.System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnqStockCode = New DataColumn("qStockCode", GetType(Global.System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqStockCode)
            Me.columnParcelID = New DataColumn("ParcelID", GetType(Global.System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParcelID)
            ' Money-like amounts such as UnitFaceValue and the cost columns are typed Decimal.
            ' Rates and prices further down (ExchgRate, Ratio, PriceCurr, the YTM columns) are
            ' typed Double. Arithmetic that mixes the two needs an explicit conversion.
            Me.columnUnitFaceValue = New DataColumn("UnitFaceValue", GetType(Global.System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitFaceValue)
            Me.columnCostSC = New DataColumn("CostSC", GetType(Global.System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCostSC)
            Me.columnCostFC = New DataColumn("CostFC", GetType(Global.System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCostFC)
            Me.columnDevCostFC = New DataColumn("DevCostFC", GetType(Global.System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDevCostFC)
            Me.columnStatus = New DataColumn("Status", GetType(Global.System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
            Me.columnBookValue = New DataColumn("BookValue", GetType(Global.System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBookValue)
            ' BookValue1Int is a separate Decimal column from BookValue. Both exist side by side,
            ' so code reading book values must pick the intended one by name.
            Me.columnBookValue1Int = New DataColumn("BookValue1Int", GetType(Global.System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBookValue1Int)
            Me.columnMarketValueSC = New DataColumn("MarketValueSC", GetType(Global.System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMarketValueSC)
            Me.columnMarketValueFC = New DataColumn("MarketValueFC", GetType(Global.System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMarketValueFC)
            Me.columnRefMarketValueFC = New DataColumn("RefMarketValueFC", GetType(Global.System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRefMarketValueFC)
            Me.columnLastMarketValue = New DataColumn("LastMarketValue", GetType(Global.System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastMarketValue)
            ' ExchgRate is Double, not Decimal, so values read from it are binary floating point
            ' and may not round-trip exact decimal fractions.
            Me.columnExchgRate = New DataColumn("ExchgRate", GetType(Global.System.Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExchgRate)
            Me.columnUnrealisedGainsStock = New DataColumn("UnrealisedGainsStock", GetType(Global.System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnrealisedGainsStock)
            ' The DR and CR columns come in string pairs next to each amount column (gains on
            ' stock, gains on exchange, accrued interest, amortisation, diminution). Each pair is
            ' capped at 30 characters in the MaxLength block below.
            Me.columnDRGainsStock = New DataColumn("DRGainsStock", GetType(Global.System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDRGainsStock)
            Me.columnCRGainsStock = New DataColumn("CRGainsStock", GetType(Global.System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCRGainsStock)
            Me.columnUnrealisedGainsExchg = New DataColumn("UnrealisedGainsExchg", GetType(Global.System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnrealisedGainsExchg)
            Me.columnDRGainsExchg = New DataColumn("DRGainsExchg", GetType(Global.System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDRGainsExchg)
            Me.columnCRGainsExchg = New DataColumn("CRGainsExchg", GetType(Global.System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCRGainsExchg)
            Me.columnValGains = New DataColumn("ValGains", GetType(Global.System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValGains)
            Me.columnCheckValReturn = New DataColumn("CheckValReturn", GetType(Global.System.Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckValReturn)
            Me.columnRatio = New DataColumn("Ratio", GetType(Global.System.Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRatio)
            Me.columnPriceCurr = New DataColumn("PriceCurr", GetType(Global.System.Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPriceCurr)
            Me.columnPurchaseYTM = New DataColumn("PurchaseYTM", GetType(Global.System.Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPurchaseYTM)
            Me.columnValueYTM = New DataColumn("ValueYTM", GetType(Global.System.Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValueYTM)
            Me.columnAccruedInterest = New DataColumn("AccruedInterest", GetType(Global.System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccruedInterest)
            Me.columnDRAccruedInt = New DataColumn("DRAccruedInt", GetType(Global.System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDRAccruedInt)
            Me.columnCRAccruedInt = New DataColumn("CRAccruedInt", GetType(Global.System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCRAccruedInt)
            Me.columnAmortAccreation = New DataColumn("AmortAccreation", GetType(Global.System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmortAccreation)
            Me.columnDRAmortAccre = New DataColumn("DRAmortAccre", GetType(Global.System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDRAmortAccre)
            Me.columnCRAmortAccre = New DataColumn("CRAmortAccre", GetType(Global.System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCRAmortAccre)
            Me.columnDiminution = New DataColumn("Diminution", GetType(Global.System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiminution)
            Me.columnDRDiminution = New DataColumn("DRDiminution", GetType(Global.System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDRDiminution)
            Me.columnCRDiminution = New DataColumn("CRDiminution", GetType(Global.System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCRDiminution)
            Me.columnqBankAccNo = New DataColumn("qBankAccNo", GetType(Global.System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqBankAccNo)
            ' qIntSector is Int16, so a value outside -32768 to 32767 cannot be stored and fails
            ' conversion on assignment.
            Me.columnqIntSector = New DataColumn("qIntSector", GetType(Global.System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqIntSector)
            ' qRank is typed Double rather than an integer type, so fractional values are
            ' accepted.
            Me.columnqRank = New DataColumn("qRank", GetType(Global.System.Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqRank)
            Me.columnBoard = New DataColumn("Board", GetType(Global.System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBoard)
            Me.columnCloseCycle = New DataColumn("CloseCycle", GetType(Global.System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCloseCycle)
            Me.columnLCD = New DataColumn("LCD", GetType(Global.System.DateTime), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLCD)
            Me.columnNCD = New DataColumn("NCD", GetType(Global.System.DateTime), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNCD)
            Me.columnBndCalc_c = New DataColumn("BndCalc_c", GetType(Global.System.Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBndCalc_c)
            Me.columnExFaceValue = New DataColumn("ExFaceValue", GetType(Global.System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExFaceValue)
            Me.columnExPreAcq = New DataColumn("ExPreAcq", GetType(Global.System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExPreAcq)
            Me.columnExPreAcqSC = New DataColumn("ExPreAcqSC", GetType(Global.System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExPreAcqSC)
            Me.columnPreAcqSC = New DataColumn("PreAcqSC", GetType(Global.System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPreAcqSC)
            Me.columnTestValue = New DataColumn("TestValue", GetType(Global.System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTestValue)
            Me.columnvaHedgeTagKey = New DataColumn("vaHedgeTagKey", GetType(Global.System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvaHedgeTagKey)
            ' The prefixed names (iMultiEvtFlag, fPriceMultiple, fRefPrice, iDelta) are column
            ' names as they stand and must match the incoming data's field names exactly.
            Me.columniMultiEvtFlag = New DataColumn("iMultiEvtFlag", GetType(Global.System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columniMultiEvtFlag)
            Me.columnfPriceMultiple = New DataColumn("fPriceMultiple", GetType(Global.System.Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfPriceMultiple)
            Me.columnfRefPrice = New DataColumn("fRefPrice", GetType(Global.System.Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfRefPrice)
            Me.columniDelta = New DataColumn("iDelta", GetType(Global.System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columniDelta)
            Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Global.System.DateTime), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(Global.System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            ' Expr1, Expr2 and Expr3 are ordinary stored columns, not expression columns, since
            ' the expression argument is Nothing. Expr1 and Expr2 are strings, while Expr3 is
            ' Int16.
            Me.columnExpr1 = New DataColumn("Expr1", GetType(Global.System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr1)
            Me.columnqEqtLink = New DataColumn("qEqtLink", GetType(Global.System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqEqtLink)
            Me.columnqBndLink = New DataColumn("qBndLink", GetType(Global.System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqBndLink)
            Me.columnqCshLink = New DataColumn("qCshLink", GetType(Global.System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCshLink)
            Me.columnqDerLink = New DataColumn("qDerLink", GetType(Global.System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqDerLink)
            Me.columnISINCode = New DataColumn("ISINCode", GetType(Global.System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnISINCode)
            Me.columnqAssetClass = New DataColumn("qAssetClass", GetType(Global.System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqAssetClass)
            Me.columnStockName = New DataColumn("StockName", GetType(Global.System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockName)
            Me.columnDescription = New DataColumn("Description", GetType(Global.System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnExpr2 = New DataColumn("Expr2", GetType(Global.System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr2)
            Me.columnIssuedSize = New DataColumn("IssuedSize", GetType(Global.System.Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIssuedSize)
            Me.columnqIssuerCode = New DataColumn("qIssuerCode", GetType(Global.System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqIssuerCode)
            Me.columnqKLSESector = New DataColumn("qKLSESector", GetType(Global.System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqKLSESector)
            Me.columnExpr3 = New DataColumn("Expr3", GetType(Global.System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr3)
            Me.columnqAssetAccType = New DataColumn("qAssetAccType", GetType(Global.System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqAssetAccType)
            Me.columnStockCurrency = New DataColumn("StockCurrency", GetType(Global.System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockCurrency)
            Me.columnqCountryID = New DataColumn("qCountryID", GetType(Global.System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCountryID)
            ' Inactive, ListedFlag, IslamicFlag and ForeignBnk are Int16 columns rather than
            ' Boolean, so code testing them compares numbers.
            Me.columnInactive = New DataColumn("Inactive", GetType(Global.System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInactive)
            Me.columnStockCycle = New DataColumn("StockCycle", GetType(Global.System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockCycle)
            Me.columnLowCostMV = New DataColumn("LowCostMV", GetType(Global.System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLowCostMV)
            Me.columnListedFlag = New DataColumn("ListedFlag", GetType(Global.System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnListedFlag)
            Me.columnIslamicFlag = New DataColumn("IslamicFlag", GetType(Global.System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIslamicFlag)
            Me.columnSecKeyInDate = New DataColumn("SecKeyInDate", GetType(Global.System.DateTime), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSecKeyInDate)
            Me.columnSecKeyInBy = New DataColumn("SecKeyInBy", GetType(Global.System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSecKeyInBy)
            ' qCshLink1 sits beside qCshLink as its own column. The names differ only by the
            ' trailing digit, which keeps them distinct within the collection.
            Me.columnqCshLink1 = New DataColumn("qCshLink1", GetType(Global.System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCshLink1)
            Me.columnqCPCode = New DataColumn("qCPCode", GetType(Global.System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCPCode)
            Me.columnqCshType = New DataColumn("qCshType", GetType(Global.System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCshType)
            Me.columnForeignBnk = New DataColumn("ForeignBnk", GetType(Global.System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForeignBnk)
            Me.columnBasis = New DataColumn("Basis", GetType(Global.System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBasis)
            ' CshMstAccruedValuation is the last column added, so it has the highest ordinal. A
            ' new column appended after it leaves every existing ordinal unchanged.
            Me.columnCshMstAccruedValuation = New DataColumn("CshMstAccruedValuation", GetType(Global.System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCshMstAccruedValuation)
            ' MaxLength applies to string columns and defaults to -1, meaning unlimited. Assigning
            ' a longer value throws an ArgumentException. For example, a four-character value in
            ' qProductType, whose limit is 3, is rejected.
            Me.columnqMasterID.MaxLength = 100
            Me.columnqProductType.MaxLength = 3
            Me.columnqFundCode.MaxLength = 15
            Me.columnqStockCode.MaxLength = 50
            Me.columnParcelID.MaxLength = 50
            ' Status holds a single character, so any multi-character status value fails on
            ' assignment.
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
            ' Board and qCountryID are limited to two characters. qProductType, Expr2,
            ' qAssetAccType, StockCurrency and qCshType are limited to three.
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
            Me.columnStockName.MaxLength = 200
            ' Description has the largest limit in the table at 500 characters, followed by
            ' StockName at 200.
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
        ''' Returns a new detached row with this table's schema. It is not in Rows until passed to
        ''' Rows.Add.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewspGetMissOutMaturedCshHoldingToGenerateMaturityRow() As spGetMissOutMaturedCshHoldingToGenerateMaturityRow
            ' The cast succeeds because the base NewRow builds its row through the
            ' NewRowFromBuilder override below, which returns the typed row class.
            Return CType(Me.NewRow,spGetMissOutMaturedCshHoldingToGenerateMaturityRow)
        End Function
        
        ''' <summary>
        ''' The base DataTable calls this whenever it needs a fresh row. Returning the typed row
        ''' here makes rows created by NewRow, by loading and by the adapter the typed class.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New spGetMissOutMaturedCshHoldingToGenerateMaturityRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base DataTable which row class to use when it creates arrays of rows, so those
        ''' arrays hold the typed row class.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(spGetMissOutMaturedCshHoldingToGenerateMaturityRow)
        End Function
        
        ''' <summary>
        ''' Runs after a row change is committed. The base call comes first so plain RowChanged
        ''' handlers run before the typed event.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' The field checked here is the backing delegate Visual Basic creates for the typed
            ' event. When nothing is subscribed, it is Nothing and no event-args object is built.
            If (Not (Me.spGetMissOutMaturedCshHoldingToGenerateMaturityRowChangedEvent) Is Nothing) Then
                ' e.Row is cast to the typed row. The cast holds because rows in this table come
                ' from NewRowFromBuilder.
                RaiseEvent spGetMissOutMaturedCshHoldingToGenerateMaturityRowChanged(Me, New spGetMissOutMaturedCshHoldingToGenerateMaturityRowChangeEvent(CType(e.Row,spGetMissOutMaturedCshHoldingToGenerateMaturityRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Runs before a change is committed. A handler of either the base or typed Changing event
        ''' that throws stops the change, following DataTable's RowChanging behaviour.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.spGetMissOutMaturedCshHoldingToGenerateMaturityRowChangingEvent) Is Nothing) Then
                RaiseEvent spGetMissOutMaturedCshHoldingToGenerateMaturityRowChanging(Me, New spGetMissOutMaturedCshHoldingToGenerateMaturityRowChangeEvent(CType(e.Row,spGetMissOutMaturedCshHoldingToGenerateMaturityRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised after a row is deleted. A Deleted row's current values can no longer be read
        ''' through normal accessors, so handlers should read original versions only.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.spGetMissOutMaturedCshHoldingToGenerateMaturityRowDeletedEvent) Is Nothing) Then
                RaiseEvent spGetMissOutMaturedCshHoldingToGenerateMaturityRowDeleted(Me, New spGetMissOutMaturedCshHoldingToGenerateMaturityRowChangeEvent(CType(e.Row,spGetMissOutMaturedCshHoldingToGenerateMaturityRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before deletion, while the row's values are still readable. Base handlers run
        ''' before typed ones.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.spGetMissOutMaturedCshHoldingToGenerateMaturityRowDeletingEvent) Is Nothing) Then
                RaiseEvent spGetMissOutMaturedCshHoldingToGenerateMaturityRowDeleting(Me, New spGetMissOutMaturedCshHoldingToGenerateMaturityRowChangeEvent(CType(e.Row,spGetMissOutMaturedCshHoldingToGenerateMaturityRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Removes the row from the table outright. Rows.Remove is Delete followed by
        ''' AcceptChanges, so no Deleted row is left behind for a data adapter Update to send to the
        ''' database.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovespGetMissOutMaturedCshHoldingToGenerateMaturityRow(ByVal row As spGetMissOutMaturedCshHoldingToGenerateMaturityRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Supplies the XML schema type for this table when it is serialized through XmlSerializer,
        ''' as named by the XmlSchemaProvider attribute pattern. The returned complex type accepts
        ''' any XML Schema content and a diffgram, and it records this DataSet's namespace and the
        ''' table type name as fixed attributes. It also makes sure the DataSet's full schema is
        ''' present in xs.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence
            ' A new DsProGenBo is created only to read its Namespace and serializable schema. No
            ' data is loaded into it.
            Dim ds As DsProGenBo = New DsProGenBo
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' MinOccurs 0 with MaxOccurs Decimal.MaxValue allows zero or more schema elements, the
            ' unbounded case.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            ' Lax processing validates the wildcard content only where a matching schema is known
            ' and lets the rest through.
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' The diffgram element must appear at least once. MaxOccurs keeps its default of 1.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            ' The fixed namespace attribute ties the type to the DataSet's namespace, so a reader
            ' can find the right schema.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            ' The fixed tableTypeName lets a reader map the XML back to this specific table class.
            attribute2.FixedValue = "spGetMissOutMaturedCshHoldingToGenerateMaturityDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Contains only tells whether some schema has the same target namespace. Several
            ' schemas may share it, so each one is compared with the DataSet's schema before
            ' deciding whether to add.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    ' The DataSet schema is serialized once into s1 and reused as the reference
                    ' for every candidate comparison.
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        ' SetLength(0) empties s2 so each candidate is written from a clean
                        ' stream, with no leftover bytes from the previous one.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Comparing lengths first skips the byte loop for schemas that cannot be
                        ' identical.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads both streams in step until s1 is exhausted or a byte differs.
                            ' The loop body is empty because the condition does all the work.
                            ' Equal lengths mean s2 cannot run out first.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Position reaches Length only if every byte matched. For example,
                            ' with two 1200-byte streams that differ at the 500th byte, Position
                            ' stops at 500 and the next candidate is tried. A full match returns
                            ' early, so an identical schema is never added twice.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally closes both streams on every path, including the early Return
                    ' and any exception from Write.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no schema shares the target namespace or none matched byte for byte, so
            ' the DataSet schema is added before returning.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class sp_GetBloombergIntegrationPositionDataTable
        Inherits TypedTableBase(Of sp_GetBloombergIntegrationPositionRow)
        
        ''' <summary>
        ''' Builds an empty table standalone. BeginInit and EndInit bracket InitClass, so the column
        ''' setup completes as one initialization before the table is used.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "sp_GetBloombergIntegrationPosition"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Builds a typed table that takes its settings from an existing untyped table. Columns and
        ''' rows are not copied here. table must belong to a DataSet, since table.DataSet is
        ''' dereferenced.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are set only where the source table differs from
            ' its DataSet. Where they match, this table keeps following its own DataSet's values
            ' instead of pinning a copy.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared through ToString, the culture name, rather than by object
            ' identity.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally, because they are not
            ' inherited from the DataSet.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Restores a table during binary deserialization. The base constructor rebuilds columns
        ''' and rows from info, so this calls InitVars rather than InitClass. Adding the same-named
        ''' columns a second time would throw DuplicateNameException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' These four events mirror the base row events. Handlers receive the typed row and the
        ''' DataRowAction, and each is raised only when it has at least one subscriber.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_GetBloombergIntegrationPositionRowChanging As sp_GetBloombergIntegrationPositionRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_GetBloombergIntegrationPositionRowChanged As sp_GetBloombergIntegrationPositionRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_GetBloombergIntegrationPositionRowDeleting As sp_GetBloombergIntegrationPositionRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_GetBloombergIntegrationPositionRowDeleted As sp_GetBloombergIntegrationPositionRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
