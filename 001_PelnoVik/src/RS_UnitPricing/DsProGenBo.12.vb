' Sets up the schema of a nested DataTable inside the DsProGenBo DataSet and gives it typed row
' creation, typed change events and a typed remove method. InitClass creates 99 columns in a fixed
' order. It makes the first three a composite primary key through a unique constraint, forbids
' DBNull in every column and caps the length of each string column. NewRowFromBuilder and
' GetRowType make the base table produce pvLorvoVexPositionMstHstGetBNDHoldingRow instances, which
' lets the typed NewRow method and the four event overrides cast rows without checking. Each event
' override lets the base table raise its own untyped event first, then raises the matching typed
' event with the same row and action.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace RS_UnitPricing
    
    Partial Public Class DsProGenBo
        Inherits System.Data.DataSet
        
        Partial Public Class pvLorvoVexPositionMstHstGetBNDHoldingDataTable
            Inherits System.Data.TypedTableBase(Of pvLorvoVexPositionMstHstGetBNDHoldingRow)
            
            ''' <summary>
            ''' Runs only once per table instance. A second run would add new column objects whose
            ''' names already exist in Columns, and DataColumnCollection.Add rejects that with
            ''' DuplicateNameException. The debugger attribute makes the debugger step over this
            ''' member and the others that carry it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Private Sub InitClass()
                ' Each column gets its name, its data type, a Nothing expression so the value is
                ' stored rather than computed, and MappingType.Element so it is written as a child
                ' element when the table is serialized to XML. The name string, not the field
                ' name, is what lookups such as row("qMasterFlag") and XML reading match on.
                Me.columnqMasterFlag = New System.Data.DataColumn("qMasterFlag", GetType(Integer), Nothing, System.Data.MappingType.Element)
                ' The order of these Add calls fixes each column's ordinal: qMasterFlag is 0,
                ' HistoryDate is 1, qMasterID is 2, and so on down to qInvType at 98. Inserting or
                ' moving a column here shifts the index of every later column for any code that
                ' reads values by position.
                MyBase.Columns.Add(Me.columnqMasterFlag)
                ' Date maps to System.DateTime and keeps any time part it is given. Two
                ' HistoryDate values on the same day but at different times are therefore
                ' different values for the key constraint set up below.
                Me.columnHistoryDate = New System.Data.DataColumn("HistoryDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnHistoryDate)
                Me.columnqMasterID = New System.Data.DataColumn("qMasterID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqMasterID)
                Me.columnqProductType = New System.Data.DataColumn("qProductType", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqProductType)
                Me.columnPurchaseDate = New System.Data.DataColumn("PurchaseDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPurchaseDate)
                Me.columnMarketValueDate = New System.Data.DataColumn("MarketValueDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMarketValueDate)
                Me.columnMaturityDate = New System.Data.DataColumn("MaturityDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMaturityDate)
                Me.columnqFundCode = New System.Data.DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnqStockCode = New System.Data.DataColumn("qStockCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnParcelID = New System.Data.DataColumn("ParcelID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnParcelID)
                ' Amount-style columns here use Decimal, which keeps base-10 values exact, while
                ' columns such as ExchgRate, Ratio, PurchaseYTM and ValueYTM use Double. In Visual
                ' Basic an expression that mixes the two types yields a Double.
                Me.columnUnitFaceValue = New System.Data.DataColumn("UnitFaceValue", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnitFaceValue)
                Me.columnCostSC = New System.Data.DataColumn("CostSC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCostSC)
                Me.columnCostFC = New System.Data.DataColumn("CostFC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCostFC)
                Me.columnDevCostFC = New System.Data.DataColumn("DevCostFC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDevCostFC)
                Me.columnStatus = New System.Data.DataColumn("Status", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStatus)
                Me.columnBookValue = New System.Data.DataColumn("BookValue", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBookValue)
                Me.columnBookValue1Int = New System.Data.DataColumn("BookValue1Int", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBookValue1Int)
                Me.columnMarketValueSC = New System.Data.DataColumn("MarketValueSC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMarketValueSC)
                Me.columnMarketValueFC = New System.Data.DataColumn("MarketValueFC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMarketValueFC)
                Me.columnRefMarketValueFC = New System.Data.DataColumn("RefMarketValueFC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRefMarketValueFC)
                Me.columnLastMarketValue = New System.Data.DataColumn("LastMarketValue", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLastMarketValue)
                ' Because ExchgRate is a Double, multiplying it by a Decimal column gives a
                ' Double. For example, 1000.10 times 4.2 comes out near 4200.42, subject to binary
                ' floating-point rounding, and storing it back into a Decimal column keeps
                ' whatever rounding that step introduced.
                Me.columnExchgRate = New System.Data.DataColumn("ExchgRate", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExchgRate)
                Me.columnUnrealisedGainsStock = New System.Data.DataColumn("UnrealisedGainsStock", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnrealisedGainsStock)
                ' Ten string columns come in DR/CR pairs, each pair right after one of the Decimal
                ' columns UnrealisedGainsStock, UnrealisedGainsExchg, AccruedInterest,
                ' AmortAccreation and Diminution. All ten are limited to 30 characters further
                ' down.
                Me.columnDRGainsStock = New System.Data.DataColumn("DRGainsStock", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDRGainsStock)
                Me.columnCRGainsStock = New System.Data.DataColumn("CRGainsStock", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCRGainsStock)
                Me.columnUnrealisedGainsExchg = New System.Data.DataColumn("UnrealisedGainsExchg", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnrealisedGainsExchg)
                Me.columnDRGainsExchg = New System.Data.DataColumn("DRGainsExchg", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDRGainsExchg)
                Me.columnCRGainsExchg = New System.Data.DataColumn("CRGainsExchg", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCRGainsExchg)
                Me.columnValGains = New System.Data.DataColumn("ValGains", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnValGains)
                Me.columnCheckValReturn = New System.Data.DataColumn("CheckValReturn", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCheckValReturn)
                Me.columnRatio = New System.Data.DataColumn("Ratio", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRatio)
                Me.columnPriceCurr = New System.Data.DataColumn("PriceCurr", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPriceCurr)
                Me.columnPurchaseYTM = New System.Data.DataColumn("PurchaseYTM", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPurchaseYTM)
                Me.columnValueYTM = New System.Data.DataColumn("ValueYTM", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnValueYTM)
                Me.columnAccruedInterest = New System.Data.DataColumn("AccruedInterest", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAccruedInterest)
                Me.columnDRAccruedInt = New System.Data.DataColumn("DRAccruedInt", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDRAccruedInt)
                Me.columnCRAccruedInt = New System.Data.DataColumn("CRAccruedInt", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCRAccruedInt)
                Me.columnAmortAccreation = New System.Data.DataColumn("AmortAccreation", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAmortAccreation)
                Me.columnDRAmortAccre = New System.Data.DataColumn("DRAmortAccre", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDRAmortAccre)
                Me.columnCRAmortAccre = New System.Data.DataColumn("CRAmortAccre", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCRAmortAccre)
                Me.columnDiminution = New System.Data.DataColumn("Diminution", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDiminution)
                Me.columnDRDiminution = New System.Data.DataColumn("DRDiminution", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDRDiminution)
                Me.columnCRDiminution = New System.Data.DataColumn("CRDiminution", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCRDiminution)
                Me.columnqBankAccNo = New System.Data.DataColumn("qBankAccNo", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqBankAccNo)
                ' Short maps to System.Int16, so qIntSector and the other Short columns accept
                ' only -32768 to 32767. A larger Integer such as 40000 compiles under Option
                ' Strict Off but fails at run time when it is stored.
                Me.columnqIntSector = New System.Data.DataColumn("qIntSector", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqIntSector)
                Me.columnqRank = New System.Data.DataColumn("qRank", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqRank)
                Me.columnBoard = New System.Data.DataColumn("Board", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBoard)
                Me.columnCloseCycle = New System.Data.DataColumn("CloseCycle", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCloseCycle)
                Me.columnLCD = New System.Data.DataColumn("LCD", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLCD)
                Me.columnNCD = New System.Data.DataColumn("NCD", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNCD)
                Me.columnBndCalc_c = New System.Data.DataColumn("BndCalc_c", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBndCalc_c)
                Me.columnExFaceValue = New System.Data.DataColumn("ExFaceValue", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExFaceValue)
                Me.columnExPreAcq = New System.Data.DataColumn("ExPreAcq", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExPreAcq)
                Me.columnExPreAcqSC = New System.Data.DataColumn("ExPreAcqSC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExPreAcqSC)
                Me.columnPreAcqSC = New System.Data.DataColumn("PreAcqSC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPreAcqSC)
                Me.columnTestValue = New System.Data.DataColumn("TestValue", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTestValue)
                Me.columnKeyInDate = New System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New System.Data.DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                Me.columnqBndLink = New System.Data.DataColumn("qBndLink", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqBndLink)
                Me.columnISINCode = New System.Data.DataColumn("ISINCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnISINCode)
                Me.columnqAssetClass = New System.Data.DataColumn("qAssetClass", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqAssetClass)
                Me.columnStockName = New System.Data.DataColumn("StockName", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStockName)
                Me.columnDescription = New System.Data.DataColumn("Description", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDescription)
                Me.columnqIssuerCode = New System.Data.DataColumn("qIssuerCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqIssuerCode)
                Me.columnIssuedSize = New System.Data.DataColumn("IssuedSize", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnIssuedSize)
                Me.columnqAssetAccType = New System.Data.DataColumn("qAssetAccType", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqAssetAccType)
                Me.columnStockCurrency = New System.Data.DataColumn("StockCurrency", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStockCurrency)
                Me.columnqCountryID = New System.Data.DataColumn("qCountryID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCountryID)
                Me.columnInactive = New System.Data.DataColumn("Inactive", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnInactive)
                Me.columnStockCycle = New System.Data.DataColumn("StockCycle", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStockCycle)
                Me.columnLowCostMV = New System.Data.DataColumn("LowCostMV", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLowCostMV)
                Me.columnListedFlag = New System.Data.DataColumn("ListedFlag", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnListedFlag)
                Me.columnIslamicFlag = New System.Data.DataColumn("IslamicFlag", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnIslamicFlag)
                Me.columnBndSecqRank = New System.Data.DataColumn("BndSecqRank", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBndSecqRank)
                Me.columnRatingAgency = New System.Data.DataColumn("RatingAgency", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRatingAgency)
                Me.columnSingleIssue = New System.Data.DataColumn("SingleIssue", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSingleIssue)
                Me.columnFrequency = New System.Data.DataColumn("Frequency", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFrequency)
                Me.columnCoupon = New System.Data.DataColumn("Coupon", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCoupon)
                Me.columnBndSecMaturityDate = New System.Data.DataColumn("BndSecMaturityDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBndSecMaturityDate)
                Me.columnExcelBasis = New System.Data.DataColumn("ExcelBasis", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExcelBasis)
                Me.columnHolBasis = New System.Data.DataColumn("HolBasis", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnHolBasis)
                Me.columnSpread = New System.Data.DataColumn("Spread", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSpread)
                Me.columnLCDAdj = New System.Data.DataColumn("LCDAdj", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLCDAdj)
                Me.columnNCDAdj = New System.Data.DataColumn("NCDAdj", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNCDAdj)
                Me.columnBndSecLCD = New System.Data.DataColumn("BndSecLCD", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBndSecLCD)
                Me.columnBndSecNCD = New System.Data.DataColumn("BndSecNCD", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBndSecNCD)
                Me.columnMaturityDate4NCD = New System.Data.DataColumn("MaturityDate4NCD", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMaturityDate4NCD)
                Me.columnqBondType = New System.Data.DataColumn("qBondType", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqBondType)
                ' SpecialValuation is the only Boolean column. Like every column here it has no
                ' DefaultValue, so a new row holds DBNull in it, not False, until it is set.
                Me.columnSpecialValuation = New System.Data.DataColumn("SpecialValuation", GetType(Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSpecialValuation)
                Me.columnCreditScore = New System.Data.DataColumn("CreditScore", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCreditScore)
                Me.columnBndCustodian = New System.Data.DataColumn("BndCustodian", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBndCustodian)
                Me.columnSecuredFlag = New System.Data.DataColumn("SecuredFlag", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSecuredFlag)
                Me.columnForeignStock = New System.Data.DataColumn("ForeignStock", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnForeignStock)
                Me.columnCallableDate = New System.Data.DataColumn("CallableDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCallableDate)
                Me.columnBndTypeDesc = New System.Data.DataColumn("BndTypeDesc", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBndTypeDesc)
                Me.columnTerm = New System.Data.DataColumn("Term", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTerm)
                ' Class is the only column given extended properties. They record the names
                ' ClassColumn and columnClass next to the user column name, and because they live
                ' on the DataColumn they are written out with the schema when the DataSet schema
                ' is saved as XML.
                Me.columnClass = New System.Data.DataColumn("Class", GetType(Short), Nothing, System.Data.MappingType.Element)
                Me.columnClass.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "ClassColumn")
                Me.columnClass.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnClass")
                Me.columnClass.ExtendedProperties.Add("Generator_UserColumnName", "Class")
                MyBase.Columns.Add(Me.columnClass)
                Me.columnPayCoupon = New System.Data.DataColumn("PayCoupon", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPayCoupon)
                Me.columnqInvType = New System.Data.DataColumn("qInvType", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqInvType)
                ' Passing True makes this unique constraint the table's primary key, so the key is
                ' the combination of qMasterFlag, HistoryDate and qMasterID, in that order. For
                ' example, rows (1, same date, "A") and (1, same date, "B") can coexist, but
                ' adding a second (1, same date, "A") throws ConstraintException while constraints
                ' are enforced. Rows.Find expects the same three values in that order.
                Me.Constraints.Add(New System.Data.UniqueConstraint("Constraint1", New System.Data.DataColumn() {Me.columnqMasterFlag, Me.columnHistoryDate, Me.columnqMasterID}, true))
                ' All 99 columns are made non-nullable in the lines that follow, and none is given
                ' a DefaultValue. A new row therefore starts with DBNull everywhere and must have
                ' every value assigned before Rows.Add, or the add throws NoNullAllowedException.
                Me.columnqMasterFlag.AllowDBNull = false
                ' Columns in a primary key are already barred from DBNull by the constraint above,
                ' so this line and its neighbours on the key columns restate what the key
                ' enforces.
                Me.columnHistoryDate.AllowDBNull = false
                Me.columnqMasterID.AllowDBNull = false
                ' MaxLength applies only to String columns and is checked whenever a value is
                ' stored. A qMasterID of 101 characters is rejected with an ArgumentException,
                ' while exactly 100 is accepted; values are never truncated to fit.
                Me.columnqMasterID.MaxLength = 100
                Me.columnqProductType.AllowDBNull = false
                ' qProductType takes at most three characters, so "ABC" fits and any
                ' four-character value is refused.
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
                ' Status holds a single character. An empty string is still a value, so it passes
                ' both the non-null rule and the length limit; only DBNull is refused.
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
                Me.columnStockName.MaxLength = 200
                Me.columnDescription.AllowDBNull = false
                ' Description allows 500 characters, the widest limit in the table, and StockName
                ' above allows 200.
                Me.columnDescription.MaxLength = 500
                Me.columnqIssuerCode.AllowDBNull = false
                Me.columnqIssuerCode.MaxLength = 20
                Me.columnIssuedSize.AllowDBNull = false
                Me.columnqAssetAccType.AllowDBNull = false
                Me.columnqAssetAccType.MaxLength = 3
                Me.columnStockCurrency.AllowDBNull = false
                ' StockCurrency and qAssetAccType are both limited to three characters and
                ' qCountryID to two. A longer value raises an error when stored rather than being
                ' cut short.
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
                ' qInvType is the last column set up. No relations, defaults or expressions are
                ' added here, so apart from the key, each column's only rules are non-null and,
                ' for strings, the length limit.
                Me.columnqInvType.MaxLength = 10
            End Sub
            
            ''' <summary>
            ''' Returns a row with this table's schema that is not yet in Rows. The non-null and key
            ''' rules are only checked when it is passed to Rows.Add, so all 99 values must be
            ''' filled in first.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Function NewpvLorvoVexPositionMstHstGetBNDHoldingRow() As pvLorvoVexPositionMstHstGetBNDHoldingRow
                ' The cast always succeeds because the base NewRow builds rows through
                ' NewRowFromBuilder below.
                Return CType(Me.NewRow,pvLorvoVexPositionMstHstGetBNDHoldingRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
                ' The base class calls this whenever it creates a row, including while rows are
                ' being loaded. Every row in the table is therefore a
                ' pvLorvoVexPositionMstHstGetBNDHoldingRow, which is what the casts in the event
                ' overrides rely on.
                Return New pvLorvoVexPositionMstHstGetBNDHoldingRow(builder)
            End Function
            
            ''' <summary>
            ''' The base table uses this type when it creates arrays of rows, so row arrays it
            ''' builds, such as the results of Select, hold pvLorvoVexPositionMstHstGetBNDHoldingRow
            ''' elements and can be cast to a typed array.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(pvLorvoVexPositionMstHstGetBNDHoldingRow)
            End Function
            
            ''' <summary>
            ''' Fires after a row has been added, changed, committed or rolled back in this table;
            ''' e.Action says which.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
                ' The base call comes first and raises the table's untyped RowChanged event.
                ' Handlers on that event therefore always run before handlers on the typed event
                ' below.
                MyBase.OnRowChanged(e)
                ' The check reads the hidden delegate field behind the typed event and skips
                ' building the event arguments when nothing is subscribed.
                If (Not (Me.pvLorvoVexPositionMstHstGetBNDHoldingRowChangedEvent) Is Nothing) Then
                    ' The row is passed on with its original action unchanged, so typed handlers
                    ' see the same DataRowAction as untyped ones.
                    RaiseEvent pvLorvoVexPositionMstHstGetBNDHoldingRowChanged(Me, New pvLorvoVexPositionMstHstGetBNDHoldingRowChangeEvent(CType(e.Row,pvLorvoVexPositionMstHstGetBNDHoldingRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Fires before a change to a row is applied. An exception thrown by a handler of
            ''' either the untyped or the typed event propagates to the code that changed the row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
                ' Same order as in OnRowChanged: untyped RowChanging handlers run before the typed
                ' ones.
                MyBase.OnRowChanging(e)
                If (Not (Me.pvLorvoVexPositionMstHstGetBNDHoldingRowChangingEvent) Is Nothing) Then
                    ' At this point the row still shows its values from before the change being
                    ' made.
                    RaiseEvent pvLorvoVexPositionMstHstGetBNDHoldingRowChanging(Me, New pvLorvoVexPositionMstHstGetBNDHoldingRowChangeEvent(CType(e.Row,pvLorvoVexPositionMstHstGetBNDHoldingRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Fires after a row has been marked deleted. For a row whose changes had been
            ''' accepted, its current values can no longer be read, so handlers must read
            ''' DataRowVersion.Original instead.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
                ' Raises the untyped RowDeleted event before the typed one, as the other overrides
                ' do.
                MyBase.OnRowDeleted(e)
                If (Not (Me.pvLorvoVexPositionMstHstGetBNDHoldingRowDeletedEvent) Is Nothing) Then
                    RaiseEvent pvLorvoVexPositionMstHstGetBNDHoldingRowDeleted(Me, New pvLorvoVexPositionMstHstGetBNDHoldingRowChangeEvent(CType(e.Row,pvLorvoVexPositionMstHstGetBNDHoldingRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Fires before a row is deleted, while its current values can still be read; this is
            ''' the last point where handlers see them directly.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
                ' Untyped RowDeleting handlers run first, then the typed event below if anything
                ' is subscribed.
                MyBase.OnRowDeleting(e)
                If (Not (Me.pvLorvoVexPositionMstHstGetBNDHoldingRowDeletingEvent) Is Nothing) Then
                    RaiseEvent pvLorvoVexPositionMstHstGetBNDHoldingRowDeleting(Me, New pvLorvoVexPositionMstHstGetBNDHoldingRowChangeEvent(CType(e.Row,pvLorvoVexPositionMstHstGetBNDHoldingRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Takes the typed row so callers cannot pass a row of another table's type. Remove
            ''' takes the row out of Rows at once, unlike DataRow.Delete, which leaves it in the
            ''' table marked as deleted until changes are accepted.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Sub RemovepvLorvoVexPositionMstHstGetBNDHoldingRow(ByVal row As pvLorvoVexPositionMstHstGetBNDHoldingRow)
                ' After this call the row is detached and no pending delete is kept for it, so a
                ' later save of the table's changes has nothing to send for this row.
                Me.Rows.Remove(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
