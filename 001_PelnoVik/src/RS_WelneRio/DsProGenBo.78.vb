' Defines two typed row tables nested in the DsProGenBo DataSet, each inheriting TypedTableBase so
' that rows, row-change events and XML schema export work with strongly typed rows. The first
' table's InitClass builds its column set and per-column string limits. Its factory overrides make
' every row the table creates a typed row, so the casts in the typed event relays and in the typed
' NewRow wrapper succeed. Its GetTypedTableSchema describes the table for XML serialization and
' adds the DataSet's schema to the caller's schema set unless a byte-identical copy is already
' there. The second table declares its column fields, three constructors for fresh creation,
' copying settings and deserialization, and four typed row-change events.
Imports System.IO
Imports System.Runtime.Serialization
Imports System.Xml.Schema

Namespace RS_WelneRio
Partial Public Class DsProGenBo
    Inherits DataSet
    
    Partial Public Class spGetMissOutMaturedCshHoldingToGenerateMaturityDataTable
        Inherits TypedTableBase(Of spGetMissOutMaturedCshHoldingToGenerateMaturityRow)
        
        ''' <summary>
        ''' Builds the table's full column set. Each column is created with its CLR type and
        ''' MappingType.Element, so XML written from the table holds each value as a child element,
        ''' not an attribute. The order of the Columns.Add calls fixes each column's ordinal, so
        ''' moving a pair changes the positions that ItemArray and index-based access see. The
        ''' columnX fields assigned here are the references the rest of the class reads, so a column
        ''' must be both assigned and added.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' qMasterFlag is Integer, so only whole numbers are accepted; a non-numeric value
            ' assigned to it fails conversion when the row is set.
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
            ' The money-style amounts from UnitFaceValue onward use Decimal, which stores base-10
            ' values exactly, so sums of amounts such as 0.10 + 0.20 come out as exactly 0.30.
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
            ' ExchgRate is Double, not Decimal, so it holds a binary floating-point value;
            ' multiplying a Decimal amount by it needs an explicit conversion, and the product can
            ' differ from a Decimal calculation in the last digits.
            Me.columnExchgRate = New DataColumn("ExchgRate", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExchgRate)
            Me.columnUnrealisedGainsStock = New DataColumn("UnrealisedGainsStock", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnrealisedGainsStock)
            ' The DR and CR columns are strings, not numbers, and come in pairs beside the amount
            ' columns they sit next to; each is limited to 30 characters further down.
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
            ' CheckValReturn, Ratio, PriceCurr, PurchaseYTM and ValueYTM are Double, so they can
            ' carry NaN or infinity, which Decimal columns cannot.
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
            ' qIntSector is Short (Int16), so values outside -32768 to 32767 are rejected when
            ' assigned.
            Me.columnqIntSector = New DataColumn("qIntSector", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqIntSector)
            Me.columnqRank = New DataColumn("qRank", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqRank)
            Me.columnBoard = New DataColumn("Board", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBoard)
            ' CloseCycle, StockCycle, LowCostMV, Basis and CshMstAccruedValuation are Integer,
            ' while the other flag-like columns such as Inactive, ListedFlag and IslamicFlag are
            ' Short; a caller must cast to the matching type when reading each one.
            Me.columnCloseCycle = New DataColumn("CloseCycle", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCloseCycle)
            ' LCD and NCD are Date columns, so reading one from a row that holds DBNull needs a
            ' null check first.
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
            ' Expr1, Expr2 and Expr3 are separate columns with different types: Expr1 and Expr2
            ' are String and Expr3 is Short.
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
            ' Expr3 shares the Short type with qKLSESector right above it, but the two are
            ' separate columns with their own values.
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
            ' qCshLink1 must keep a name distinct from qCshLink, because a DataTable's column
            ' names are unique and adding a second column named qCshLink would throw
            ' DuplicateNameException.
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
            ' Last column added; after this the method only sets length limits, and it sets no
            ' primary key, unique constraint or AllowDBNull = False, so here every column keeps
            ' the DataColumn default of accepting DBNull.
            Me.columnCshMstAccruedValuation = New DataColumn("CshMstAccruedValuation", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCshMstAccruedValuation)
            ' Each String column added above gets a MaxLength here, and the non-string columns
            ' keep the default of -1. Assigning a longer string raises an ArgumentException when
            ' the value is set, so qMasterID accepts up to 100 characters and a 101-character
            ' value is rejected.
            Me.columnqMasterID.MaxLength = 100
            ' qProductType, qAssetAccType, StockCurrency, qCshType and Expr2 are capped at 3
            ' characters, so a value such as "ABCD" is rejected on assignment.
            Me.columnqProductType.MaxLength = 3
            Me.columnqFundCode.MaxLength = 15
            Me.columnqStockCode.MaxLength = 50
            Me.columnParcelID.MaxLength = 50
            ' Status accepts a single character, so only one-letter codes can be stored.
            Me.columnStatus.MaxLength = 1
            ' All ten DR/CR account strings share the 30-character cap.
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
            ' Board and qCountryID allow at most 2 characters.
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
            ' StockName (200) and Description (500) are the longest limits in the table; text from
            ' the source longer than that cannot be stored in a row.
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
        ''' Typed wrapper over DataTable.NewRow. The cast succeeds because NewRow obtains its row
        ''' from the NewRowFromBuilder override below. The returned row is detached: it takes the
        ''' table's columns but is not in Rows until it is added.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewspGetMissOutMaturedCshHoldingToGenerateMaturityRow() As spGetMissOutMaturedCshHoldingToGenerateMaturityRow
            Return CType(Me.NewRow,spGetMissOutMaturedCshHoldingToGenerateMaturityRow)
        End Function
        
        ''' <summary>
        ''' Makes every row the table creates, whether through NewRow or while loading data, an
        ''' instance of the typed row class. That is the precondition every CType to the typed row
        ''' in this class relies on.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New spGetMissOutMaturedCshHoldingToGenerateMaturityRow(builder)
        End Function
        
        ''' <summary>
        ''' Reports the typed row class to the base DataTable, which uses it to build row arrays of
        ''' that type, for example for the results of Select.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(spGetMissOutMaturedCshHoldingToGenerateMaturityRow)
        End Function
        
        ''' <summary>
        ''' Calls the base first so that handlers of the plain RowChanged event run before the typed
        ''' event. Then it re-raises the same row and action with the row cast to the typed row
        ''' class.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent spGetMissOutMaturedCshHoldingToGenerateMaturityRowChanged(Me, New spGetMissOutMaturedCshHoldingToGenerateMaturityRowChangeEvent(CType(e.Row,spGetMissOutMaturedCshHoldingToGenerateMaturityRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Same order as OnRowChanged, for the before-change notification. An exception thrown by a
        ''' RowChanging handler stops the pending change.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent spGetMissOutMaturedCshHoldingToGenerateMaturityRowChanging(Me, New spGetMissOutMaturedCshHoldingToGenerateMaturityRowChangeEvent(CType(e.Row,spGetMissOutMaturedCshHoldingToGenerateMaturityRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Typed relay of RowDeleted. The row passed on is already in the Deleted state, so reading
        ''' its current values throws DeletedRowInaccessibleException, and only its Original version
        ''' can be read.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent spGetMissOutMaturedCshHoldingToGenerateMaturityRowDeleted(Me, New spGetMissOutMaturedCshHoldingToGenerateMaturityRowChangeEvent(CType(e.Row,spGetMissOutMaturedCshHoldingToGenerateMaturityRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Typed relay of RowDeleting, raised while the row can still be read normally.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent spGetMissOutMaturedCshHoldingToGenerateMaturityRowDeleting(Me, New spGetMissOutMaturedCshHoldingToGenerateMaturityRowChangeEvent(CType(e.Row,spGetMissOutMaturedCshHoldingToGenerateMaturityRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Rows.Remove detaches the row at once instead of marking it Deleted the way
        ''' DataRow.Delete does. The row then no longer appears in GetChanges or in an adapter's
        ''' delete pass.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovespGetMissOutMaturedCshHoldingToGenerateMaturityRow(ByVal row As spGetMissOutMaturedCshHoldingToGenerateMaturityRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Schema callback for XML serialization of the table. It returns a complex type made of
        ''' any number of elements from the XSD namespace followed by one diffgram element, plus two
        ''' fixed attributes naming the namespace and the table type. As a side effect it adds the
        ''' owning DataSet's schema to xs unless a byte-identical schema is already present under
        ''' the same target namespace.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
            Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
            Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
            ' A whole new DataSet is built only to read its Namespace and its serializable schema,
            ' so each call pays the cost of constructing every table it contains.
            Dim ds As DsProGenBo = New DsProGenBo()
            Dim any1 As XmlSchemaAny = New XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' MinOccurs 0 with MaxOccurs Decimal.MaxValue lets the inline schema part be absent or
            ' repeated without limit.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As XmlSchemaAny = New XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MinOccurs 1 makes the diffgram element required exactly once, since MaxOccurs is
            ' left at its default of 1.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' The fixed namespace attribute is taken from the DataSet instance, so it follows
            ' whatever Namespace that DataSet is given.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "spGetMissOutMaturedCshHoldingToGenerateMaturityDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
            ' Contains only checks whether some schema with this target namespace exists. The loop
            ' below then decides whether one of them is the same schema.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As MemoryStream = New MemoryStream()
                Dim s2 As MemoryStream = New MemoryStream()
                Try 
                    Dim schema As XmlSchema = Nothing
                    ' The DataSet schema is written once into s1, and each candidate schema is
                    ' written into s2, so the comparison is made on their serialized bytes.
                    dsSchema.Write(s1)
                    Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,XmlSchema)
                        ' s2 is truncated before every candidate so that bytes from an earlier,
                        ' longer schema do not remain after the new one.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Streams of different length cannot match, so the byte loop runs only
                        ' when the lengths are equal.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Both positions are reset to 0 and the loop reads one byte from each
                            ' stream until they differ or s1 is used up. With two 1000-byte
                            ' streams that first differ at index 399, both reads advance past that
                            ' byte, the loop stops with Position 400, and the candidate is
                            ' skipped.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 counts as a match, so the method returns
                            ' without adding the DataSet schema again.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Runs on the early Return as well as after the loop, so both memory streams
                    ' are closed on every path out of the Try.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no schema with this target namespace exists or no candidate matched
            ' byte for byte, so the DataSet schema is added before the type is returned.
            xs.Add(dsSchema)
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
        ''' Column references for the second table. Each field is Nothing until something assigns
        ''' it, so reading a column through a field before then gives Nothing instead of the column.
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
        
        ''' <summary>
        ''' Portfolio_Name_2 needs its own name because DataTable column names are unique, so it
        ''' cannot reuse Portfolio_Name.
        ''' </summary>
        Private columnPortfolio_Name_2 As DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "sp_GetBloombergIntegrationPosition"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their ToString text, so two cultures with the same name
            ' count as equal and the Locale is not copied.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Typed counterparts of DataTable's row events: Changing and Deleting fire before a change
        ''' takes effect, and Changed and Deleted fire after it.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_GetBloombergIntegrationPositionRowChanging As sp_GetBloombergIntegrationPositionRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_GetBloombergIntegrationPositionRowChanged As sp_GetBloombergIntegrationPositionRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_GetBloombergIntegrationPositionRowDeleting As sp_GetBloombergIntegrationPositionRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_GetBloombergIntegrationPositionRowDeleted As sp_GetBloombergIntegrationPositionRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
