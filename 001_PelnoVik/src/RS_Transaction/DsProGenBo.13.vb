' Builds the schema and row plumbing for a typed DataTable nested in the DsProGenBo DataSet, whose
' rows hold dates, exact decimal amounts, double-precision rates and scores, short flags and
' length-limited strings. InitClass creates each column with its .NET type, adds the columns in a
' fixed order, then applies a three-column primary key, non-null rules and string length limits.
' NewRowFromBuilder and GetRowType make the table create and report rows of the typed row class,
' and the typed NewRow helper and the four event overrides cast to that class without checking.
' Each change, pending change, deletion and pending deletion goes first to the base DataTable
' handlers and is then raised again as a typed event carrying the same action. InitClass has to
' run once, before any row is created, because the key, the null rules and every typed cast depend
' on the columns it adds.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_Transaction
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class pvLorvoVexPositionMstHstGetBndHoldingSelectDataTable
            Inherits TypedTableBase(Of pvLorvoVexPositionMstHstGetBndHoldingSelectRow)
            
            ''' <summary>
            ''' Creates the table's schema in two passes: first every column is created and added,
            ''' then the key and per-column rules are applied, because a constraint can only
            ''' reference columns that already belong to the table. The Add order fixes each
            ''' column's ordinal, so qMasterFlag is index 0, HistoryDate 1, qMasterID 2 and so on
            ''' down to PayCoupon; anything that reads rows by position depends on this order. A
            ''' second call would fail on the first Add, because DataColumnCollection rejects a
            ''' column whose name is already in the collection.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Private Sub InitClass()
                ' Each DataColumn gets a name, a data type, no expression (Nothing), so the value
                ' is stored rather than computed, and MappingType.Element, so WriteXml writes the
                ' value as a child element of the row instead of as an attribute.
                Me.columnqMasterFlag = New DataColumn("qMasterFlag", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqMasterFlag)
                ' Date is System.DateTime, so a time of day is kept along with the date unless
                ' callers remove it; two HistoryDate values on the same day but with different
                ' times count as different key values.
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
                ' Money-style columns use Decimal, which stores base-10 values exactly; 0.1 plus
                ' 0.2 is exactly 0.3 here, whereas the Double columns below can show small binary
                ' rounding errors.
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
                ' ExchgRate is Double while the amounts around it are Decimal, so arithmetic that
                ' mixes them needs a conversion, and converting a Double to Decimal can lose
                ' digits or overflow for very large values.
                Me.columnExchgRate = New DataColumn("ExchgRate", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExchgRate)
                Me.columnUnrealisedGainsStock = New DataColumn("UnrealisedGainsStock", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnrealisedGainsStock)
                ' The DR and CR columns come in pairs of plain strings, with a 30-character limit
                ' applied later in this method; the table itself does not check whether the two
                ' strings in a pair relate to each other.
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
                ' Short columns are Int16, so they accept only -32768 to 32767; assigning a value
                ' outside that range fails instead of being truncated.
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
                ' BndCalc_c is stored as a Double like the other rate-style columns; the table
                ' holds whatever value a caller supplies and does not compute it.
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
                Me.columnIssuedSize = New DataColumn("IssuedSize", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnIssuedSize)
                Me.columnqAssetAccType = New DataColumn("qAssetAccType", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqAssetAccType)
                Me.columnStockCurrency = New DataColumn("StockCurrency", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStockCurrency)
                Me.columnqCountryID = New DataColumn("qCountryID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCountryID)
                ' Inactive, ListedFlag, IslamicFlag, SecuredFlag and ForeignStock are Short rather
                ' than Boolean, so any value in the Int16 range is accepted; the table does not
                ' restrict them to 0 and 1.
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
                ' SpecialValuation is the table's only Boolean column; since it is also non-null,
                ' a row must set it explicitly to True or False before it can be added.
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
                ' Class is a Visual Basic keyword, so the names that typed accessors use for this
                ' column, ClassColumn and columnClass, are recorded as ExtendedProperties. These
                ' entries are metadata only and do not change how values are stored or checked.
                Me.columnClass = New DataColumn("Class", GetType(Short), Nothing, System.Data.MappingType.Element)
                Me.columnClass.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "ClassColumn")
                Me.columnClass.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnClass")
                Me.columnClass.ExtendedProperties.Add("Generator_UserColumnName", "Class")
                ' PayCoupon is added after Class, so Class and PayCoupon take the last two
                ' ordinals.
                MyBase.Columns.Add(Me.columnClass)
                Me.columnPayCoupon = New DataColumn("PayCoupon", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPayCoupon)
                ' Passing True makes this constraint the table's PrimaryKey, so no two rows may
                ' share the same qMasterFlag, HistoryDate and qMasterID. For example, a row with
                ' 1, a given date and "A" is rejected with a ConstraintException if such a row
                ' already exists, while the same flag and ID on a different date are allowed.
                ' Rows.Find uses this key with the values in this order. The check runs only while
                ' the DataSet's EnforceConstraints is True.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqMasterFlag, Me.columnHistoryDate, Me.columnqMasterID}, True))
                ' From here on, every column in the table gets AllowDBNull = False, and no default
                ' values are set. A row created by the New...Row method below therefore starts
                ' with DBNull in all columns and is rejected with a NoNullAllowedException if it
                ' is added to Rows before every column has been filled.
                Me.columnqMasterFlag.AllowDBNull = False
                Me.columnHistoryDate.AllowDBNull = False
                Me.columnqMasterID.AllowDBNull = False
                ' MaxLength limits the number of characters in a string column; assigning a
                ' 101-character qMasterID fails at assignment time. The limit is set only on
                ' String columns in this method, because it has no effect on numeric, date or
                ' Boolean columns.
                Me.columnqMasterID.MaxLength = 100
                Me.columnqProductType.AllowDBNull = False
                ' qProductType and qAssetAccType allow three characters, so "ABCD" is rejected
                ' while "AB" is accepted; nothing pads shorter values.
                Me.columnqProductType.MaxLength = 3
                Me.columnPurchaseDate.AllowDBNull = False
                Me.columnMarketValueDate.AllowDBNull = False
                Me.columnMaturityDate.AllowDBNull = False
                Me.columnqFundCode.AllowDBNull = False
                Me.columnqFundCode.MaxLength = 15
                Me.columnqStockCode.AllowDBNull = False
                Me.columnqStockCode.MaxLength = 50
                Me.columnParcelID.AllowDBNull = False
                Me.columnParcelID.MaxLength = 50
                Me.columnUnitFaceValue.AllowDBNull = False
                Me.columnCostSC.AllowDBNull = False
                Me.columnCostFC.AllowDBNull = False
                Me.columnDevCostFC.AllowDBNull = False
                Me.columnStatus.AllowDBNull = False
                ' Status holds at most one character, so a value such as "AB" fails at assignment
                ' rather than being cut to "A".
                Me.columnStatus.MaxLength = 1
                Me.columnBookValue.AllowDBNull = False
                Me.columnBookValue1Int.AllowDBNull = False
                Me.columnMarketValueSC.AllowDBNull = False
                Me.columnMarketValueFC.AllowDBNull = False
                Me.columnRefMarketValueFC.AllowDBNull = False
                Me.columnLastMarketValue.AllowDBNull = False
                Me.columnExchgRate.AllowDBNull = False
                Me.columnUnrealisedGainsStock.AllowDBNull = False
                Me.columnDRGainsStock.AllowDBNull = False
                ' All six DR/CR pairs share a 30-character limit, so any code that builds these
                ' strings has to keep them within 30 characters or the row update fails.
                Me.columnDRGainsStock.MaxLength = 30
                Me.columnCRGainsStock.AllowDBNull = False
                Me.columnCRGainsStock.MaxLength = 30
                Me.columnUnrealisedGainsExchg.AllowDBNull = False
                Me.columnDRGainsExchg.AllowDBNull = False
                Me.columnDRGainsExchg.MaxLength = 30
                Me.columnCRGainsExchg.AllowDBNull = False
                Me.columnCRGainsExchg.MaxLength = 30
                Me.columnValGains.AllowDBNull = False
                Me.columnCheckValReturn.AllowDBNull = False
                Me.columnRatio.AllowDBNull = False
                Me.columnPriceCurr.AllowDBNull = False
                Me.columnPurchaseYTM.AllowDBNull = False
                Me.columnValueYTM.AllowDBNull = False
                Me.columnAccruedInterest.AllowDBNull = False
                Me.columnDRAccruedInt.AllowDBNull = False
                Me.columnDRAccruedInt.MaxLength = 30
                Me.columnCRAccruedInt.AllowDBNull = False
                Me.columnCRAccruedInt.MaxLength = 30
                Me.columnAmortAccreation.AllowDBNull = False
                Me.columnDRAmortAccre.AllowDBNull = False
                Me.columnDRAmortAccre.MaxLength = 30
                Me.columnCRAmortAccre.AllowDBNull = False
                Me.columnCRAmortAccre.MaxLength = 30
                Me.columnDiminution.AllowDBNull = False
                Me.columnDRDiminution.AllowDBNull = False
                Me.columnDRDiminution.MaxLength = 30
                Me.columnCRDiminution.AllowDBNull = False
                Me.columnCRDiminution.MaxLength = 30
                Me.columnqBankAccNo.AllowDBNull = False
                Me.columnqBankAccNo.MaxLength = 20
                Me.columnqIntSector.AllowDBNull = False
                Me.columnqRank.AllowDBNull = False
                Me.columnBoard.AllowDBNull = False
                ' Board allows two characters, and qCountryID below allows two as well;
                ' StockCurrency allows three.
                Me.columnBoard.MaxLength = 2
                Me.columnCloseCycle.AllowDBNull = False
                Me.columnLCD.AllowDBNull = False
                Me.columnNCD.AllowDBNull = False
                Me.columnBndCalc_c.AllowDBNull = False
                Me.columnExFaceValue.AllowDBNull = False
                Me.columnExPreAcq.AllowDBNull = False
                Me.columnExPreAcqSC.AllowDBNull = False
                Me.columnPreAcqSC.AllowDBNull = False
                Me.columnTestValue.AllowDBNull = False
                Me.columnKeyInDate.AllowDBNull = False
                ' KeyInBy is limited to 20 characters and, like KeyInDate, has to be filled by the
                ' caller, because the table supplies no default for either column.
                Me.columnKeyInBy.AllowDBNull = False
                Me.columnKeyInBy.MaxLength = 20
                Me.columnqBndLink.AllowDBNull = False
                Me.columnqBndLink.MaxLength = 50
                Me.columnISINCode.AllowDBNull = False
                Me.columnISINCode.MaxLength = 50
                Me.columnqAssetClass.AllowDBNull = False
                Me.columnqAssetClass.MaxLength = 10
                Me.columnStockName.AllowDBNull = False
                ' StockName (200) and Description (500) are the widest string columns, so they are
                ' the ones most likely to fail on long source text.
                Me.columnStockName.MaxLength = 200
                Me.columnDescription.AllowDBNull = False
                Me.columnDescription.MaxLength = 500
                Me.columnqIssuerCode.AllowDBNull = False
                Me.columnqIssuerCode.MaxLength = 20
                Me.columnIssuedSize.AllowDBNull = False
                Me.columnqAssetAccType.AllowDBNull = False
                Me.columnqAssetAccType.MaxLength = 3
                Me.columnStockCurrency.AllowDBNull = False
                Me.columnStockCurrency.MaxLength = 3
                Me.columnqCountryID.AllowDBNull = False
                Me.columnqCountryID.MaxLength = 2
                Me.columnInactive.AllowDBNull = False
                Me.columnStockCycle.AllowDBNull = False
                Me.columnLowCostMV.AllowDBNull = False
                Me.columnListedFlag.AllowDBNull = False
                Me.columnIslamicFlag.AllowDBNull = False
                Me.columnBndSecqRank.AllowDBNull = False
                Me.columnRatingAgency.AllowDBNull = False
                ' RatingAgency allows five characters and SingleIssue fifteen; an empty string is
                ' not DBNull, so "" passes both the null rule and the length limit.
                Me.columnRatingAgency.MaxLength = 5
                Me.columnSingleIssue.AllowDBNull = False
                Me.columnSingleIssue.MaxLength = 15
                Me.columnFrequency.AllowDBNull = False
                Me.columnCoupon.AllowDBNull = False
                Me.columnBndSecMaturityDate.AllowDBNull = False
                Me.columnExcelBasis.AllowDBNull = False
                Me.columnHolBasis.AllowDBNull = False
                Me.columnSpread.AllowDBNull = False
                Me.columnLCDAdj.AllowDBNull = False
                Me.columnNCDAdj.AllowDBNull = False
                Me.columnBndSecLCD.AllowDBNull = False
                Me.columnBndSecNCD.AllowDBNull = False
                Me.columnMaturityDate4NCD.AllowDBNull = False
                Me.columnqBondType.AllowDBNull = False
                Me.columnqBondType.MaxLength = 50
                Me.columnSpecialValuation.AllowDBNull = False
                Me.columnCreditScore.AllowDBNull = False
                Me.columnBndCustodian.AllowDBNull = False
                Me.columnBndCustodian.MaxLength = 20
                Me.columnSecuredFlag.AllowDBNull = False
                Me.columnForeignStock.AllowDBNull = False
                Me.columnCallableDate.AllowDBNull = False
                Me.columnBndTypeDesc.AllowDBNull = False
                Me.columnBndTypeDesc.MaxLength = 50
                Me.columnTerm.AllowDBNull = False
                Me.columnClass.AllowDBNull = False
                ' PayCoupon is the last column to receive a rule; a new column added to this
                ' method needs its own AllowDBNull and, for strings, MaxLength line here, or it
                ' will accept nulls unlike every other column.
                Me.columnPayCoupon.AllowDBNull = False
            End Sub
            
            ''' <summary>
            ''' Typed wrapper around DataTable.NewRow that gives callers a row whose columns can be
            ''' reached through typed accessors rather than by name.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Function NewpvLorvoVexPositionMstHstGetBndHoldingSelectRow() As pvLorvoVexPositionMstHstGetBndHoldingSelectRow
                ' NewRow builds the row through the NewRowFromBuilder override, so the cast always
                ' succeeds. The row it returns is detached: it has the table's schema but is not
                ' in Rows until it is added, and only then are the key, null and length rules
                ' checked for the row as a whole.
                Return CType(Me.NewRow,pvLorvoVexPositionMstHstGetBndHoldingSelectRow)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' This override makes every row the table creates, including rows created while
                ' data is loaded, an instance of the typed row class. The casts in
                ' NewpvLorvoVexPositionMstHstGetBndHoldingSelectRow and in the event overrides below
                ' depend on it.
                Return New pvLorvoVexPositionMstHstGetBndHoldingSelectRow(builder)
            End Function
            
            ''' <summary>
            ''' The base DataTable uses the row type reported here when it allocates row arrays, so
            ''' arrays it hands out, such as the result of Select, can be cast to arrays of the
            ''' typed row class; this has to match the class that NewRowFromBuilder creates.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Returns the same class that NewRowFromBuilder builds, so both overrides must be
                ' changed together if the row class is ever replaced.
                Return GetType(pvLorvoVexPositionMstHstGetBndHoldingSelectRow)
            End Function
            
            ''' <summary>
            ''' Runs after a row has been added, changed, committed or rolled back; the base call
            ''' comes first, so handlers of the plain RowChanged event run before the typed event.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' e.Action is passed through unchanged, so typed handlers can tell, for example,
                ' an Add from a Change or a Commit in the same way plain handlers do.
                RaiseEvent pvLorvoVexPositionMstHstGetBndHoldingSelectRowChanged(Me, New pvLorvoVexPositionMstHstGetBndHoldingSelectRowChangeEvent(CType(e.Row,pvLorvoVexPositionMstHstGetBndHoldingSelectRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Runs before a change is applied; an exception thrown from a RowChanging or typed
            ''' RowChanging handler stops the change, so the row keeps its previous values.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                ' The cast to the typed row cannot fail, because every row in this table is
                ' created by NewRowFromBuilder.
                RaiseEvent pvLorvoVexPositionMstHstGetBndHoldingSelectRowChanging(Me, New pvLorvoVexPositionMstHstGetBndHoldingSelectRowChangeEvent(CType(e.Row,pvLorvoVexPositionMstHstGetBndHoldingSelectRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Runs after a row has been marked Deleted; reading its current values from a handler
            ''' fails with DeletedRowInaccessibleException, so handlers must read
            ''' DataRowVersion.Original instead.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                ' The typed event carries the same deleted row object, so the same restriction on
                ' reading its current values applies to typed handlers.
                RaiseEvent pvLorvoVexPositionMstHstGetBndHoldingSelectRowDeleted(Me, New pvLorvoVexPositionMstHstGetBndHoldingSelectRowChangeEvent(CType(e.Row,pvLorvoVexPositionMstHstGetBndHoldingSelectRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Runs before the delete takes effect; handlers can still read the row's current
            ''' values here, and an exception thrown from a handler stops the delete.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                ' The row is passed in its pre-delete state, so this is the last point at which
                ' its current values can be read normally.
                RaiseEvent pvLorvoVexPositionMstHstGetBndHoldingSelectRowDeleting(Me, New pvLorvoVexPositionMstHstGetBndHoldingSelectRowChangeEvent(CType(e.Row,pvLorvoVexPositionMstHstGetBndHoldingSelectRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Removes the row completely instead of marking it Deleted, which is the same as
            ''' calling Delete and then AcceptChanges. As a result, no Deleted row is left for a
            ''' later update to send back to a data source, and the typed Deleting and Deleted
            ''' events above still fire.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Sub RemovepvLorvoVexPositionMstHstGetBndHoldingSelectRow(ByVal row As pvLorvoVexPositionMstHstGetBndHoldingSelectRow)
                ' The row must belong to this table; Rows.Remove fails with an ArgumentException
                ' for a row from another table or one that has not been added yet.
                Me.Rows.Remove(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
