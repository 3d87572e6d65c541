' Builds the schema of a typed DataTable nested in a typed DataSet and adds typed row creation,
' removal and change events. InitClass adds 98 typed columns in a fixed order, makes qMasterFlag,
' HistoryDate and qMasterID together the primary key, forbids nulls in every column and caps the
' length of the string columns. NewpvLorvoVexPositionMstHstGetBndHoldingSelectRow goes through the
' base NewRow, which calls NewRowFromBuilder, so every row the table holds is of the typed row
' class. Each of the four row-event overrides lets the base class raise its untyped event first,
' then raises a typed event carrying the same row and action.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace RS_UnitPricing
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class pvLorvoVexPositionMstHstGetBndHoldingSelectDataTable
            Inherits Global.System.Data.TypedTableBase(Of pvLorvoVexPositionMstHstGetBndHoldingSelectRow)
            
            ''' <summary>
            ''' Defines every column, the key and the per-column limits, and must finish before any
            ''' row is created or loaded. The key constraint is added while the table is still
            ''' empty, so no rows exist yet that could break it. Running it a second time would
            ''' throw, because Columns.Add rejects a second column whose name is already in the
            ''' table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Private Sub InitClass()
                ' Each column is built with no expression (the third argument is Nothing) and with
                ' MappingType.Element, so it holds stored rather than computed values and WriteXml
                ' writes it as a child element of the row. Columns are added in this order, which
                ' fixes their ordinals: qMasterFlag is 0 and PayCoupon is 97. Any code that reads
                ' or fills ItemArray, or passes a positional array to LoadDataRow, depends on this
                ' order, so inserting or moving a column shifts every later position.
                Me.columnqMasterFlag = New Global.System.Data.DataColumn("qMasterFlag", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqMasterFlag)
                ' HistoryDate, the second key column, keeps a full DateTime including the time of
                ' day. Midnight and 09:30 on the same day are therefore different keys, even when
                ' qMasterFlag and qMasterID match.
                Me.columnHistoryDate = New Global.System.Data.DataColumn("HistoryDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnHistoryDate)
                ' qMasterID, the third key column, is compared under the table's CaseSensitive
                ' setting when the key is checked. With CaseSensitive False, the IDs "ab1" and
                ' "AB1" under the same flag and date collide, and the second Add throws
                ' ConstraintException.
                Me.columnqMasterID = New Global.System.Data.DataColumn("qMasterID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqMasterID)
                ' The types chosen in these constructors (String, Date, Decimal, Double, Integer,
                ' Short, Boolean) decide what each column accepts. A value that cannot be
                ' converted to the column's type is rejected with an ArgumentException when it is
                ' set, not when the row is saved.
                Me.columnqProductType = New Global.System.Data.DataColumn("qProductType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqProductType)
                ' PurchaseDate, MarketValueDate and MaturityDate are all non-null Date columns. A
                ' position that has no meaningful value for one of them still needs some date
                ' stored there before its row can be added.
                Me.columnPurchaseDate = New Global.System.Data.DataColumn("PurchaseDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPurchaseDate)
                Me.columnMarketValueDate = New Global.System.Data.DataColumn("MarketValueDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMarketValueDate)
                Me.columnMaturityDate = New Global.System.Data.DataColumn("MaturityDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMaturityDate)
                ' qFundCode, qStockCode and ParcelID are plain strings outside the key. The table
                ' allows many rows with the same fund, stock and parcel, as long as the three key
                ' columns differ.
                Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnqStockCode = New Global.System.Data.DataColumn("qStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnParcelID = New Global.System.Data.DataColumn("ParcelID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnParcelID)
                ' From UnitFaceValue on, amounts are Decimal, which stores base-10 fractions
                ' exactly. Adding 0.1 ten times gives exactly 1 in these columns, unlike in the
                ' Double columns further down.
                Me.columnUnitFaceValue = New Global.System.Data.DataColumn("UnitFaceValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnitFaceValue)
                Me.columnCostSC = New Global.System.Data.DataColumn("CostSC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCostSC)
                Me.columnCostFC = New Global.System.Data.DataColumn("CostFC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCostFC)
                Me.columnDevCostFC = New Global.System.Data.DataColumn("DevCostFC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDevCostFC)
                ' Status is a string column capped at one character (see its MaxLength below). Any
                ' longer code, even two letters, is refused when it is set.
                Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStatus)
                Me.columnBookValue = New Global.System.Data.DataColumn("BookValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBookValue)
                Me.columnBookValue1Int = New Global.System.Data.DataColumn("BookValue1Int", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBookValue1Int)
                Me.columnMarketValueSC = New Global.System.Data.DataColumn("MarketValueSC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMarketValueSC)
                Me.columnMarketValueFC = New Global.System.Data.DataColumn("MarketValueFC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMarketValueFC)
                Me.columnRefMarketValueFC = New Global.System.Data.DataColumn("RefMarketValueFC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRefMarketValueFC)
                Me.columnLastMarketValue = New Global.System.Data.DataColumn("LastMarketValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLastMarketValue)
                ' ExchgRate is Double, while the amounts around it are Decimal. In VB, a Decimal
                ' amount multiplied by ExchgRate yields a Double, so the product needs CDec before
                ' it can go into a Decimal column under Option Strict, and it may carry binary
                ' rounding.
                Me.columnExchgRate = New Global.System.Data.DataColumn("ExchgRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExchgRate)
                ' Five groups follow the same shape: a Decimal amount column, then two String
                ' columns whose names start with DR and CR, each capped at 30 characters below.
                ' The groups are UnrealisedGainsStock, UnrealisedGainsExchg, AccruedInterest,
                ' AmortAccreation and Diminution.
                Me.columnUnrealisedGainsStock = New Global.System.Data.DataColumn("UnrealisedGainsStock", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnrealisedGainsStock)
                Me.columnDRGainsStock = New Global.System.Data.DataColumn("DRGainsStock", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDRGainsStock)
                Me.columnCRGainsStock = New Global.System.Data.DataColumn("CRGainsStock", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCRGainsStock)
                Me.columnUnrealisedGainsExchg = New Global.System.Data.DataColumn("UnrealisedGainsExchg", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnrealisedGainsExchg)
                Me.columnDRGainsExchg = New Global.System.Data.DataColumn("DRGainsExchg", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDRGainsExchg)
                Me.columnCRGainsExchg = New Global.System.Data.DataColumn("CRGainsExchg", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCRGainsExchg)
                Me.columnValGains = New Global.System.Data.DataColumn("ValGains", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnValGains)
                ' CheckValReturn, Ratio, PriceCurr, PurchaseYTM and ValueYTM are Double, so they
                ' can hold NaN and infinities, which the Decimal columns cannot. The non-null rule
                ' below blocks DBNull but does not block NaN.
                Me.columnCheckValReturn = New Global.System.Data.DataColumn("CheckValReturn", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCheckValReturn)
                Me.columnRatio = New Global.System.Data.DataColumn("Ratio", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRatio)
                Me.columnPriceCurr = New Global.System.Data.DataColumn("PriceCurr", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPriceCurr)
                Me.columnPurchaseYTM = New Global.System.Data.DataColumn("PurchaseYTM", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPurchaseYTM)
                Me.columnValueYTM = New Global.System.Data.DataColumn("ValueYTM", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnValueYTM)
                Me.columnAccruedInterest = New Global.System.Data.DataColumn("AccruedInterest", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAccruedInterest)
                Me.columnDRAccruedInt = New Global.System.Data.DataColumn("DRAccruedInt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDRAccruedInt)
                Me.columnCRAccruedInt = New Global.System.Data.DataColumn("CRAccruedInt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCRAccruedInt)
                Me.columnAmortAccreation = New Global.System.Data.DataColumn("AmortAccreation", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAmortAccreation)
                Me.columnDRAmortAccre = New Global.System.Data.DataColumn("DRAmortAccre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDRAmortAccre)
                Me.columnCRAmortAccre = New Global.System.Data.DataColumn("CRAmortAccre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCRAmortAccre)
                Me.columnDiminution = New Global.System.Data.DataColumn("Diminution", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDiminution)
                Me.columnDRDiminution = New Global.System.Data.DataColumn("DRDiminution", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDRDiminution)
                Me.columnCRDiminution = New Global.System.Data.DataColumn("CRDiminution", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCRDiminution)
                Me.columnqBankAccNo = New Global.System.Data.DataColumn("qBankAccNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqBankAccNo)
                ' qIntSector is Short (Int16), so it accepts only -32768 to 32767. Setting 40000
                ' fails with an exception instead of wrapping around.
                Me.columnqIntSector = New Global.System.Data.DataColumn("qIntSector", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqIntSector)
                Me.columnqRank = New Global.System.Data.DataColumn("qRank", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqRank)
                Me.columnBoard = New Global.System.Data.DataColumn("Board", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBoard)
                ' CloseCycle, and later StockCycle and LowCostMV, are Integer (Int32), unlike the
                ' Short columns. They can therefore hold values above 32767.
                Me.columnCloseCycle = New Global.System.Data.DataColumn("CloseCycle", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCloseCycle)
                ' LCD and NCD here, and BndSecLCD and BndSecNCD further down, are four separate
                ' non-null Date columns. Nothing in the table ties one pair to the other, so any
                ' agreement between them has to be kept by whoever fills the rows.
                Me.columnLCD = New Global.System.Data.DataColumn("LCD", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLCD)
                Me.columnNCD = New Global.System.Data.DataColumn("NCD", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNCD)
                Me.columnBndCalc_c = New Global.System.Data.DataColumn("BndCalc_c", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBndCalc_c)
                Me.columnExFaceValue = New Global.System.Data.DataColumn("ExFaceValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExFaceValue)
                Me.columnExPreAcq = New Global.System.Data.DataColumn("ExPreAcq", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExPreAcq)
                Me.columnExPreAcqSC = New Global.System.Data.DataColumn("ExPreAcqSC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExPreAcqSC)
                Me.columnPreAcqSC = New Global.System.Data.DataColumn("PreAcqSC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPreAcqSC)
                Me.columnTestValue = New Global.System.Data.DataColumn("TestValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTestValue)
                ' KeyInDate and KeyInBy are ordinary required columns that the table never fills
                ' itself. Whoever builds a row must supply a date and a name of at most 20
                ' characters.
                Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                Me.columnqBndLink = New Global.System.Data.DataColumn("qBndLink", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqBndLink)
                Me.columnISINCode = New Global.System.Data.DataColumn("ISINCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnISINCode)
                Me.columnqAssetClass = New Global.System.Data.DataColumn("qAssetClass", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqAssetClass)
                Me.columnStockName = New Global.System.Data.DataColumn("StockName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStockName)
                Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDescription)
                Me.columnqIssuerCode = New Global.System.Data.DataColumn("qIssuerCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqIssuerCode)
                Me.columnIssuedSize = New Global.System.Data.DataColumn("IssuedSize", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnIssuedSize)
                Me.columnqAssetAccType = New Global.System.Data.DataColumn("qAssetAccType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqAssetAccType)
                Me.columnStockCurrency = New Global.System.Data.DataColumn("StockCurrency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStockCurrency)
                Me.columnqCountryID = New Global.System.Data.DataColumn("qCountryID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCountryID)
                ' Inactive, ListedFlag, IslamicFlag, SecuredFlag and ForeignStock are Short rather
                ' than Boolean. The table accepts any Int16 value in them, such as 2 or -1, so
                ' code that reads them must decide how to treat values other than 0 and 1.
                Me.columnInactive = New Global.System.Data.DataColumn("Inactive", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnInactive)
                Me.columnStockCycle = New Global.System.Data.DataColumn("StockCycle", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStockCycle)
                Me.columnLowCostMV = New Global.System.Data.DataColumn("LowCostMV", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLowCostMV)
                Me.columnListedFlag = New Global.System.Data.DataColumn("ListedFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnListedFlag)
                Me.columnIslamicFlag = New Global.System.Data.DataColumn("IslamicFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnIslamicFlag)
                Me.columnBndSecqRank = New Global.System.Data.DataColumn("BndSecqRank", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBndSecqRank)
                Me.columnRatingAgency = New Global.System.Data.DataColumn("RatingAgency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRatingAgency)
                Me.columnSingleIssue = New Global.System.Data.DataColumn("SingleIssue", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSingleIssue)
                Me.columnFrequency = New Global.System.Data.DataColumn("Frequency", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFrequency)
                Me.columnCoupon = New Global.System.Data.DataColumn("Coupon", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCoupon)
                Me.columnBndSecMaturityDate = New Global.System.Data.DataColumn("BndSecMaturityDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBndSecMaturityDate)
                Me.columnExcelBasis = New Global.System.Data.DataColumn("ExcelBasis", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExcelBasis)
                Me.columnHolBasis = New Global.System.Data.DataColumn("HolBasis", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnHolBasis)
                Me.columnSpread = New Global.System.Data.DataColumn("Spread", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSpread)
                Me.columnLCDAdj = New Global.System.Data.DataColumn("LCDAdj", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLCDAdj)
                Me.columnNCDAdj = New Global.System.Data.DataColumn("NCDAdj", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNCDAdj)
                Me.columnBndSecLCD = New Global.System.Data.DataColumn("BndSecLCD", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBndSecLCD)
                Me.columnBndSecNCD = New Global.System.Data.DataColumn("BndSecNCD", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBndSecNCD)
                Me.columnMaturityDate4NCD = New Global.System.Data.DataColumn("MaturityDate4NCD", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMaturityDate4NCD)
                Me.columnqBondType = New Global.System.Data.DataColumn("qBondType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqBondType)
                ' SpecialValuation is the only Boolean column. It is also non-null and has no
                ' default, so a new row holds DBNull here, and the caller must set True or False
                ' explicitly before adding the row.
                Me.columnSpecialValuation = New Global.System.Data.DataColumn("SpecialValuation", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSpecialValuation)
                Me.columnCreditScore = New Global.System.Data.DataColumn("CreditScore", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCreditScore)
                Me.columnBndCustodian = New Global.System.Data.DataColumn("BndCustodian", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBndCustodian)
                Me.columnSecuredFlag = New Global.System.Data.DataColumn("SecuredFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSecuredFlag)
                Me.columnForeignStock = New Global.System.Data.DataColumn("ForeignStock", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnForeignStock)
                Me.columnCallableDate = New Global.System.Data.DataColumn("CallableDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCallableDate)
                Me.columnBndTypeDesc = New Global.System.Data.DataColumn("BndTypeDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBndTypeDesc)
                Me.columnTerm = New Global.System.Data.DataColumn("Term", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTerm)
                ' Class is the only column given extended properties. The three entries record the
                ' names ClassColumn, columnClass and Class, are kept with the column and written
                ' out by WriteXmlSchema, and change nothing about how values are stored or
                ' checked.
                Me.columnClass = New Global.System.Data.DataColumn("Class", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                Me.columnClass.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "ClassColumn")
                Me.columnClass.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnClass")
                Me.columnClass.ExtendedProperties.Add("Generator_UserColumnName", "Class")
                MyBase.Columns.Add(Me.columnClass)
                Me.columnPayCoupon = New Global.System.Data.DataColumn("PayCoupon", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPayCoupon)
                ' Passing True as the last argument makes this unique constraint the table's
                ' primary key. Rows.Find then takes qMasterFlag, HistoryDate and qMasterID in that
                ' order, and Merge and LoadDataRow use them to match incoming rows to existing
                ' ones. While constraints are enforced, adding a second row with flag 1, the same
                ' HistoryDate and ID "A" throws ConstraintException. Being the key also forbids
                ' DBNull in these three columns, which the next three lines state again.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqMasterFlag, Me.columnHistoryDate, Me.columnqMasterID}, true))
                ' From here on, each of the 98 columns is marked non-null. No column is given a
                ' DefaultValue, so a fresh row holds DBNull everywhere. Rows.Add, or EndEdit on a
                ' row already in the table, throws NoNullAllowedException until every column has a
                ' value, and a load that brings in NULL for any column fails as well.
                Me.columnqMasterFlag.AllowDBNull = false
                Me.columnHistoryDate.AllowDBNull = false
                Me.columnqMasterID.AllowDBNull = false
                ' MaxLength applies only to string columns. A longer string is refused with an
                ' ArgumentException rather than truncated, so a 101-character qMasterID cannot be
                ' stored.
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
                Me.columnDRGainsStock.AllowDBNull = false
                ' Every DR and CR column has the same 30-character cap, so a value that fits one
                ' of these ten columns fits all of them.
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
                ' Board takes at most two characters, and a trailing space counts toward that
                ' limit: "AB " is three characters and is refused.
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
                ' Description has the largest cap, 500 characters, and StockName allows 200. Both
                ' are still non-null, so an unknown name needs some string value stored rather
                ' than DBNull.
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
                ' PayCoupon closes the list, which fixes the schema. Tightening AllowDBNull or
                ' MaxLength later succeeds only if the rows already present meet the new rule;
                ' otherwise the assignment throws.
                Me.columnPayCoupon.AllowDBNull = false
            End Sub
            
            ''' <summary>
            ''' Returns a new typed row that is not yet in Rows, has RowState Detached and holds
            ''' DBNull in every column. The caller fills all 98 values and then adds the row to the
            ''' table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Function NewpvLorvoVexPositionMstHstGetBndHoldingSelectRow() As pvLorvoVexPositionMstHstGetBndHoldingSelectRow
                ' The base NewRow builds the row through NewRowFromBuilder, which is why this
                ' CType cast succeeds.
                Return CType(Me.NewRow,pvLorvoVexPositionMstHstGetBndHoldingSelectRow)
            End Function
            
            ''' <summary>
            ''' The base DataTable calls this whenever it needs a row object: for NewRow and for
            ''' rows brought in by loading, merging or LoadDataRow. As a result, every row in this
            ''' table is a pvLorvoVexPositionMstHstGetBndHoldingSelectRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New pvLorvoVexPositionMstHstGetBndHoldingSelectRow(builder)
            End Function
            
            ''' <summary>
            ''' Gives the row type that the base class uses when it builds row arrays. The arrays
            ''' returned by Select are therefore arrays of the typed row class and can be cast to
            ''' one.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(pvLorvoVexPositionMstHstGetBndHoldingSelectRow)
            End Function
            
            ''' <summary>
            ''' Runs after a row has been added, changed, committed or rolled back; e.Action says
            ''' which.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Calling the base first raises the untyped RowChanged event, so its handlers run
                ' before the typed event below. Swapping these two lines would reverse that order.
                MyBase.OnRowChanged(e)
                ' The row is cast without a check, which works because NewRowFromBuilder creates
                ' every row in this table as the typed class.
                RaiseEvent pvLorvoVexPositionMstHstGetBndHoldingSelectRowChanged(Me, New pvLorvoVexPositionMstHstGetBndHoldingSelectRowChangeEvent(CType(e.Row,pvLorvoVexPositionMstHstGetBndHoldingSelectRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Runs before the change takes effect. Handlers of the typed event get the same row
            ''' and action as base RowChanging handlers, which are raised first.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                RaiseEvent pvLorvoVexPositionMstHstGetBndHoldingSelectRowChanging(Me, New pvLorvoVexPositionMstHstGetBndHoldingSelectRowChangeEvent(CType(e.Row,pvLorvoVexPositionMstHstGetBndHoldingSelectRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Fires after deletion. A row that had been committed now has RowState Deleted, and
            ''' its current values can no longer be read, so handlers must ask for
            ''' DataRowVersion.Original. A row that had only been added is removed outright.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                RaiseEvent pvLorvoVexPositionMstHstGetBndHoldingSelectRowDeleted(Me, New pvLorvoVexPositionMstHstGetBndHoldingSelectRowChangeEvent(CType(e.Row,pvLorvoVexPositionMstHstGetBndHoldingSelectRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Fires before deletion, while the row's values can still be read, so handlers that
            ''' need those values should inspect them here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                RaiseEvent pvLorvoVexPositionMstHstGetBndHoldingSelectRowDeleting(Me, New pvLorvoVexPositionMstHstGetBndHoldingSelectRowChangeEvent(CType(e.Row,pvLorvoVexPositionMstHstGetBndHoldingSelectRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Takes the row out of the table at once, instead of marking it Deleted as
            ''' DataRow.Delete does. Afterwards the row is Detached, and no delete remains for a
            ''' data adapter to send back. Code that needs the delete to reach the database calls
            ''' the row's Delete method.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Sub RemovepvLorvoVexPositionMstHstGetBndHoldingSelectRow(ByVal row As pvLorvoVexPositionMstHstGetBndHoldingSelectRow)
                ' Removing discards the row's pending changes together with its place in the
                ' table.
                Me.Rows.Remove(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
