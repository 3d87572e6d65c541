' Defines the schema and row plumbing for one typed DataTable nested in the DsProGenBo DataSet,
' and turns the table's generic row events into typed ones. InitClass creates every column with a
' fixed CLR type and adds them in a set order. It then makes qMasterFlag, HistoryDate and
' qMasterID a composite primary key, marks every column non-null and caps the length of the string
' columns. NewRowFromBuilder builds every row as pvLorvoVexPositionMstHstGetBNDHoldingRow, so the
' factory method and the four event overrides can cast rows without checking. Each event override
' runs the base DataTable handling first, and raises its typed event only when a handler is
' attached.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_MelbeVel
Partial Public Class DsProGenBo
    Inherits DataSet
    
    Partial Public Class pvLorvoVexPositionMstHstGetBNDHoldingDataTable
        Inherits TypedTableBase(Of pvLorvoVexPositionMstHstGetBNDHoldingRow)
        
        ''' <summary>
        ''' Works in three passes: create and add each column, add the key constraint, then set the
        ''' nullability and length limits. The constraint must come after the Columns.Add calls,
        ''' because a constraint can only reference columns that already belong to this table. Every
        ''' row added later is checked against the key, nullability and lengths set up here.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' The add order fixes each column's ordinal: qMasterFlag is 0, HistoryDate 1,
            ' qMasterID 2, and so on. row.ItemArray and any access by index follow this sequence.
            ' The Nothing argument means the column has no expression, so each value is stored
            ' rather than computed. MappingType.Element writes the column as a child element, not
            ' an attribute, when the DataSet is written as XML.
            Me.columnqMasterFlag = New DataColumn("qMasterFlag", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqMasterFlag)
            ' HistoryDate and the other Date columns hold full System.DateTime values, time of day
            ' included. Two history dates on the same day but with different times are therefore
            ' different key values in the constraint below.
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
            ' UnitFaceValue and the cost, book and market value columns that follow use Decimal.
            ' Columns such as ExchgRate, Ratio, PriceCurr and the two YTM columns use Double
            ' instead.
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
            ' ExchgRate is Double while the value columns around it are Decimal. In Visual Basic
            ' an expression mixing the two, such as MarketValueFC multiplied by ExchgRate, yields
            ' a Double, so a result written back to a Decimal column passes through binary
            ' floating point first.
            Me.columnExchgRate = New DataColumn("ExchgRate", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExchgRate)
            Me.columnUnrealisedGainsStock = New DataColumn("UnrealisedGainsStock", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnrealisedGainsStock)
            ' DRGainsStock and CRGainsStock are strings, even though they sit beside the Decimal
            ' UnrealisedGainsStock. The same DR/CR string pair follows UnrealisedGainsExchg,
            ' AccruedInterest, AmortAccreation and Diminution, and each column of those five pairs
            ' is capped at 30 characters further down.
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
            ' qIntSector is Short (Int16), so it holds only -32768 to 32767. The other Short
            ' columns, such as Inactive, ListedFlag, Frequency and PayCoupon, have the same range.
            ' A value outside it cannot be stored and raises an exception on assignment instead of
            ' being truncated.
            Me.columnqIntSector = New DataColumn("qIntSector", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqIntSector)
            Me.columnqRank = New DataColumn("qRank", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqRank)
            Me.columnBoard = New DataColumn("Board", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBoard)
            Me.columnCloseCycle = New DataColumn("CloseCycle", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCloseCycle)
            ' LCD and NCD here, and BndSecLCD and BndSecNCD further down, are four independent
            ' Date columns. Nothing in the schema ties the pairs together, so any relation between
            ' them has to be kept by the code that fills the row.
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
            Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            Me.columnqBndLink = New DataColumn("qBndLink", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqBndLink)
            Me.columnISINCode = New DataColumn("ISINCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnISINCode)
            Me.columnqAssetClass = New DataColumn("qAssetClass", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqAssetClass)
            Me.columnStockName = New DataColumn("StockName", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockName)
            Me.columnDescription = New DataColumn("Description", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnqIssuerCode = New DataColumn("qIssuerCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqIssuerCode)
            ' IssuedSize is Double, unlike the Decimal amount columns, so very large sizes keep
            ' only about 15 to 16 significant digits.
            Me.columnIssuedSize = New DataColumn("IssuedSize", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIssuedSize)
            Me.columnqAssetAccType = New DataColumn("qAssetAccType", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqAssetAccType)
            Me.columnStockCurrency = New DataColumn("StockCurrency", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockCurrency)
            Me.columnqCountryID = New DataColumn("qCountryID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCountryID)
            ' Inactive, ListedFlag, IslamicFlag, SecuredFlag and ForeignStock are Short, not
            ' Boolean, so code that reads them compares numbers rather than testing True or False.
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
            Me.columnBndSecqRank = New DataColumn("BndSecqRank", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBndSecqRank)
            Me.columnRatingAgency = New DataColumn("RatingAgency", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRatingAgency)
            Me.columnSingleIssue = New DataColumn("SingleIssue", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSingleIssue)
            Me.columnFrequency = New DataColumn("Frequency", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFrequency)
            Me.columnCoupon = New DataColumn("Coupon", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoupon)
            Me.columnBndSecMaturityDate = New DataColumn("BndSecMaturityDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBndSecMaturityDate)
            Me.columnExcelBasis = New DataColumn("ExcelBasis", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExcelBasis)
            Me.columnHolBasis = New DataColumn("HolBasis", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHolBasis)
            Me.columnSpread = New DataColumn("Spread", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpread)
            Me.columnLCDAdj = New DataColumn("LCDAdj", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLCDAdj)
            Me.columnNCDAdj = New DataColumn("NCDAdj", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNCDAdj)
            Me.columnBndSecLCD = New DataColumn("BndSecLCD", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBndSecLCD)
            Me.columnBndSecNCD = New DataColumn("BndSecNCD", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBndSecNCD)
            Me.columnMaturityDate4NCD = New DataColumn("MaturityDate4NCD", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaturityDate4NCD)
            Me.columnqBondType = New DataColumn("qBondType", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqBondType)
            ' SpecialValuation is the only Boolean column in the table. Because it is also
            ' non-null, a new row must have it set explicitly to True or False before it can be
            ' added.
            Me.columnSpecialValuation = New DataColumn("SpecialValuation", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpecialValuation)
            Me.columnCreditScore = New DataColumn("CreditScore", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreditScore)
            Me.columnBndCustodian = New DataColumn("BndCustodian", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBndCustodian)
            Me.columnSecuredFlag = New DataColumn("SecuredFlag", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSecuredFlag)
            Me.columnForeignStock = New DataColumn("ForeignStock", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForeignStock)
            Me.columnCallableDate = New DataColumn("CallableDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCallableDate)
            Me.columnBndTypeDesc = New DataColumn("BndTypeDesc", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBndTypeDesc)
            Me.columnTerm = New DataColumn("Term", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerm)
            ' Class is the only column given ExtendedProperties. The three entries record the
            ' names used for this column's table property, its field and its user-facing name.
            ' They are stored metadata only and do not change how the column stores or checks
            ' values.
            Me.columnClass = New DataColumn("Class", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.columnClass.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "ClassColumn")
            Me.columnClass.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnClass")
            Me.columnClass.ExtendedProperties.Add("Generator_UserColumnName", "Class")
            MyBase.Columns.Add(Me.columnClass)
            Me.columnPayCoupon = New DataColumn("PayCoupon", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayCoupon)
            Me.columnqInvType = New DataColumn("qInvType", GetType(String), Nothing, System.Data.MappingType.Element)
            ' qInvType is added last and so has the highest ordinal. Inserting a column anywhere
            ' earlier in this sequence shifts the ordinal of every column after it.
            MyBase.Columns.Add(Me.columnqInvType)
            ' The final True makes this unique constraint the table's primary key, so qMasterFlag,
            ' HistoryDate and qMasterID must be unique as a combination. For example, rows (1, D,
            ' "A") and (1, D, "A") cannot coexist, and the second Rows.Add throws
            ' ConstraintException, while (1, D, "A") and (0, D, "A") can. Rows.Find on this table
            ' takes the three key values in this same order.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqMasterFlag, Me.columnHistoryDate, Me.columnqMasterID}, true))
            ' Every column is non-null and none has a default value. A row straight from
            ' NewpvLorvoVexPositionMstHstGetBNDHoldingRow therefore cannot be added until every
            ' column holds a value, and any column left as DBNull makes Rows.Add throw
            ' NoNullAllowedException. This also covers dates a bond may not have, such as
            ' CallableDate, which must still be filled.
            Me.columnqMasterFlag.AllowDBNull = false
            Me.columnHistoryDate.AllowDBNull = false
            Me.columnqMasterID.AllowDBNull = false
            ' With MaxLength set, the column rejects longer strings with an exception instead of
            ' cutting them, so a 101-character qMasterID cannot be stored. Columns given no
            ' MaxLength keep the default of -1, meaning no limit.
            Me.columnqMasterID.MaxLength = 100
            Me.columnqProductType.AllowDBNull = false
            ' qProductType takes at most 3 characters, so "BND" fits and "BOND" is rejected.
            ' qAssetAccType and StockCurrency carry the same three-character cap.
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
            ' Status is limited to a single character, so any multi-character status string is
            ' rejected on assignment.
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
            ' Every DR/CR string column is capped at 30 characters, the same for all five pairs.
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
            ' Board is capped at 2 characters, the same as qCountryID further down.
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
            Me.columnKeyInDate.AllowDBNull = false
            Me.columnKeyInBy.AllowDBNull = false
            Me.columnKeyInBy.MaxLength = 20
            Me.columnqBndLink.AllowDBNull = false
            Me.columnqBndLink.MaxLength = 50
            Me.columnISINCode.AllowDBNull = false
            Me.columnISINCode.MaxLength = 50
            Me.columnqAssetClass.AllowDBNull = false
            Me.columnqAssetClass.MaxLength = 10
            Me.columnStockName.AllowDBNull = false
            ' StockName (200) and Description (500) have the largest caps in the table, and
            ' Description is the only column allowed more than 200 characters.
            Me.columnStockName.MaxLength = 200
            Me.columnDescription.AllowDBNull = false
            Me.columnDescription.MaxLength = 500
            Me.columnqIssuerCode.AllowDBNull = false
            Me.columnqIssuerCode.MaxLength = 20
            Me.columnIssuedSize.AllowDBNull = false
            Me.columnqAssetAccType.AllowDBNull = false
            Me.columnqAssetAccType.MaxLength = 3
            Me.columnStockCurrency.AllowDBNull = false
            Me.columnStockCurrency.MaxLength = 3
            Me.columnqCountryID.AllowDBNull = false
            Me.columnqCountryID.MaxLength = 2
            Me.columnInactive.AllowDBNull = false
            Me.columnStockCycle.AllowDBNull = false
            Me.columnLowCostMV.AllowDBNull = false
            Me.columnListedFlag.AllowDBNull = false
            Me.columnIslamicFlag.AllowDBNull = false
            Me.columnBndSecqRank.AllowDBNull = false
            Me.columnRatingAgency.AllowDBNull = false
            Me.columnRatingAgency.MaxLength = 5
            Me.columnSingleIssue.AllowDBNull = false
            Me.columnSingleIssue.MaxLength = 15
            Me.columnFrequency.AllowDBNull = false
            Me.columnCoupon.AllowDBNull = false
            Me.columnBndSecMaturityDate.AllowDBNull = false
            Me.columnExcelBasis.AllowDBNull = false
            Me.columnHolBasis.AllowDBNull = false
            Me.columnSpread.AllowDBNull = false
            Me.columnLCDAdj.AllowDBNull = false
            Me.columnNCDAdj.AllowDBNull = false
            Me.columnBndSecLCD.AllowDBNull = false
            Me.columnBndSecNCD.AllowDBNull = false
            Me.columnMaturityDate4NCD.AllowDBNull = false
            Me.columnqBondType.AllowDBNull = false
            Me.columnqBondType.MaxLength = 50
            Me.columnSpecialValuation.AllowDBNull = false
            Me.columnCreditScore.AllowDBNull = false
            Me.columnBndCustodian.AllowDBNull = false
            Me.columnBndCustodian.MaxLength = 20
            Me.columnSecuredFlag.AllowDBNull = false
            Me.columnForeignStock.AllowDBNull = false
            Me.columnCallableDate.AllowDBNull = false
            Me.columnBndTypeDesc.AllowDBNull = false
            Me.columnBndTypeDesc.MaxLength = 50
            Me.columnTerm.AllowDBNull = false
            Me.columnClass.AllowDBNull = false
            Me.columnPayCoupon.AllowDBNull = false
            Me.columnqInvType.AllowDBNull = false
            Me.columnqInvType.MaxLength = 10
        End Sub
        
        ''' <summary>
        ''' Gives callers a row of the typed class, shaped by this table's schema but detached. It
        ''' joins Rows only when passed to Rows.Add, and only then are the key and non-null rules
        ''' enforced against it.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewpvLorvoVexPositionMstHstGetBNDHoldingRow() As pvLorvoVexPositionMstHstGetBNDHoldingRow
            ' CType only changes the reference's static type; it cannot fail because
            ' NewRowFromBuilder always builds this row class.
            Return CType(Me.NewRow,pvLorvoVexPositionMstHstGetBNDHoldingRow)
        End Function
        
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' Every row the table makes, whether from NewRow or from loading data, is created
            ' here. Without this override rows would be plain DataRow, and the cast in
            ' NewpvLorvoVexPositionMstHstGetBNDHoldingRow would throw InvalidCastException.
            Return New pvLorvoVexPositionMstHstGetBNDHoldingRow(builder)
        End Function
        
        ''' <summary>
        ''' Reports to the DataTable which class its rows are. It names the same class that
        ''' NewRowFromBuilder creates, and the two must stay in step if the row class changes.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(pvLorvoVexPositionMstHstGetBNDHoldingRow)
        End Function
        
        ''' <summary>
        ''' Runs after a row has been added, changed, committed or rolled back, and e.Action says
        ''' which.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' The base call comes first, so handlers on the plain RowChanged event see the change
            ' before handlers on the typed event.
            MyBase.OnRowChanged(e)
            ' The hidden event field is Nothing when no handler is attached, so the typed event
            ' arguments are allocated only when someone is listening. The cast of e.Row cannot
            ' fail because all rows of this table are of the typed class.
            If (Not (Me.pvLorvoVexPositionMstHstGetBNDHoldingRowChangedEvent) Is Nothing) Then
                RaiseEvent pvLorvoVexPositionMstHstGetBNDHoldingRowChanged(Me, New pvLorvoVexPositionMstHstGetBNDHoldingRowChangeEvent(CType(e.Row,pvLorvoVexPositionMstHstGetBNDHoldingRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Runs before the change is applied, so handlers still see the row's previous values. An
        ''' exception thrown by a handler propagates to the code that made the change.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.pvLorvoVexPositionMstHstGetBNDHoldingRowChangingEvent) Is Nothing) Then
                RaiseEvent pvLorvoVexPositionMstHstGetBNDHoldingRowChanging(Me, New pvLorvoVexPositionMstHstGetBNDHoldingRowChangeEvent(CType(e.Row,pvLorvoVexPositionMstHstGetBNDHoldingRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Runs after the row has been marked Deleted. By then its current values can no longer be
        ''' read, and handlers must read DataRowVersion.Original instead.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.pvLorvoVexPositionMstHstGetBNDHoldingRowDeletedEvent) Is Nothing) Then
                RaiseEvent pvLorvoVexPositionMstHstGetBNDHoldingRowDeleted(Me, New pvLorvoVexPositionMstHstGetBNDHoldingRowChangeEvent(CType(e.Row,pvLorvoVexPositionMstHstGetBNDHoldingRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Runs before the deletion, while the row's current values can still be read. This is the
        ''' last point where handlers can read them without asking for the original version.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.pvLorvoVexPositionMstHstGetBNDHoldingRowDeletingEvent) Is Nothing) Then
                RaiseEvent pvLorvoVexPositionMstHstGetBNDHoldingRowDeleting(Me, New pvLorvoVexPositionMstHstGetBNDHoldingRowChangeEvent(CType(e.Row,pvLorvoVexPositionMstHstGetBNDHoldingRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the table at once, the same as Delete followed by
        ''' AcceptChanges. No Deleted row is left behind for a later database update to act on.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovepvLorvoVexPositionMstHstGetBNDHoldingRow(ByVal row As pvLorvoVexPositionMstHstGetBNDHoldingRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
End Namespace
