Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Namespace RS_RadarPortFolio
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class pvLorvoVexPositionMstHstGetDerHoldingSelectDataTable
            Inherits Global.System.Data.TypedTableBase(Of pvLorvoVexPositionMstHstGetDerHoldingSelectRow)
            
            ''' <summary>
            ''' Builds the table's whole schema: every column, its .NET type, its ordinal position,
            ''' and then its nullability and string length limits. GeneratedCode marks this as typed
            ''' DataSet generator output that is rewritten when the service reference is updated.
            ''' Because the class is Partial, added behaviour can live in a separate file.
            ''' DebuggerNonUserCode makes the debugger step over this method.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Private Sub InitClass()
                ' The order of the Add calls fixes each column's ordinal, starting at 0 with
                ' qMasterFlag. Positional members such as ItemArray and LoadDataRow(Object())
                ' match values by ordinal. Inserting, removing or reordering an Add would
                ' therefore shift every later value into the wrong column. The first constructor
                ' argument is the column's name for by-name lookups such as row("qMasterFlag");
                ' the field name does not take part. Nothing as the expression makes this a stored
                ' column, not a computed one. MappingType.Element writes and reads it as a child
                ' XML element.
                Me.columnqMasterFlag = New Global.System.Data.DataColumn("qMasterFlag", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                ' The field and the collection entry are the same DataColumn object. That is why
                ' the AllowDBNull and MaxLength assignments made later through the fields change
                ' the columns the table really uses. Columns.Add throws ArgumentException when a
                ' column object already belongs to another table, so each column is constructed
                ' immediately before it is added. qMasterFlag is Integer and holds -2147483648 to
                ' 2147483647.
                MyBase.Columns.Add(Me.columnqMasterFlag)
                ' Date maps to System.DateTime. DateTimeMode is left at its default,
                ' UnspecifiedLocal. Under that mode, DataSet XML serialization writes each value
                ' with the writer's local UTC offset and converts it to the reader's local time on
                ' load. So when client and service run in different time zones, a HistoryDate can
                ' shift by the zone difference, even across a day boundary. The same holds for
                ' every Date column below, including PurchaseDate, MaturityDate, LCD, NCD and
                ' KeyInDate.
                Me.columnHistoryDate = New Global.System.Data.DataColumn("HistoryDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                ' HistoryDate takes ordinal 1. A String assigned to this or any other Date column
                ' is parsed with the table's Locale as the format provider. The same text can
                ' therefore yield a different day and month order under another culture, or be
                ' rejected.
                MyBase.Columns.Add(Me.columnHistoryDate)
                Me.columnqMasterID = New Global.System.Data.DataColumn("qMasterID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                ' qMasterID takes ordinal 2. No primary key, unique constraint or index is
                ' declared in this method. Two rows with the same qMasterID, or even rows
                ' identical in every column, are therefore both accepted.
                MyBase.Columns.Add(Me.columnqMasterID)
                Me.columnqProductType = New Global.System.Data.DataColumn("qProductType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                ' qProductType takes ordinal 3. MaxLength is checked against String.Length, which
                ' counts UTF-16 code units. Under a 3-character limit, "ABC" is stored and "ABCD"
                ' is rejected, and a single character outside the Basic Multilingual Plane uses
                ' two of the three.
                MyBase.Columns.Add(Me.columnqProductType)
                Me.columnPurchaseDate = New Global.System.Data.DataColumn("PurchaseDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                ' A required Date column rejects only DBNull. Date.MinValue, which an unassigned
                ' VB Date variable holds, is an ordinary value. A row filled from such a variable
                ' therefore passes the AllowDBNull rule on PurchaseDate, MarketValueDate or
                ' MaturityDate.
                MyBase.Columns.Add(Me.columnPurchaseDate)
                Me.columnMarketValueDate = New Global.System.Data.DataColumn("MarketValueDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMarketValueDate)
                Me.columnMaturityDate = New Global.System.Data.DataColumn("MaturityDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMaturityDate)
                Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                ' qFundCode and qStockCode are plain Strings. This method declares no relation or
                ' foreign-key constraint for them, so a code is accepted without being looked up
                ' in any other table.
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnqStockCode = New Global.System.Data.DataColumn("qStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnParcelID = New Global.System.Data.DataColumn("ParcelID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                ' ParcelID is required and limited to 50 characters. Like qStockCode, it is one of
                ' several text values in the row, but no combination of columns is made unique
                ' here.
                MyBase.Columns.Add(Me.columnParcelID)
                Me.columnUnitFaceValue = New Global.System.Data.DataColumn("UnitFaceValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                ' A Double assigned to this or any Decimal column is converted through
                ' IConvertible.ToDecimal, which keeps at most 15 significant digits. So 1/3
                ' computed as Double is stored as 0.333333333333333, with exactly 15 threes.
                MyBase.Columns.Add(Me.columnUnitFaceValue)
                ' Cost, value, gain and fee amounts use Decimal. Decimal holds base-10 fractions
                ' exactly, to 28 or 29 significant digits. Arithmetic beyond roughly 7.9E+28
                ' throws OverflowException rather than losing precision.
                Me.columnCostSC = New Global.System.Data.DataColumn("CostSC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                ' CostSC, CostFC and DevCostFC are required. A required Decimal column still
                ' accepts zero and negative amounts, because this method sets no range or sign
                ' rule on any numeric column.
                MyBase.Columns.Add(Me.columnCostSC)
                Me.columnCostFC = New Global.System.Data.DataColumn("CostFC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCostFC)
                Me.columnDevCostFC = New Global.System.Data.DataColumn("DevCostFC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDevCostFC)
                Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                ' Status is a String column, not a Char. A Char assigned to it is converted to a
                ' one-character String, which meets the limit of 1; any longer text is rejected.
                MyBase.Columns.Add(Me.columnStatus)
                Me.columnBookValue = New Global.System.Data.DataColumn("BookValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBookValue)
                Me.columnBookValue1Int = New Global.System.Data.DataColumn("BookValue1Int", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBookValue1Int)
                Me.columnMarketValueSC = New Global.System.Data.DataColumn("MarketValueSC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                ' MarketValueSC and MarketValueFC are independent stored columns. No Expression
                ' links them to ExchgRate or to each other, so any value derived from another
                ' column has to be computed and stored by the caller.
                MyBase.Columns.Add(Me.columnMarketValueSC)
                Me.columnMarketValueFC = New Global.System.Data.DataColumn("MarketValueFC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMarketValueFC)
                Me.columnRefMarketValueFC = New Global.System.Data.DataColumn("RefMarketValueFC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRefMarketValueFC)
                Me.columnLastMarketValue = New Global.System.Data.DataColumn("LastMarketValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLastMarketValue)
                ' ExchgRate is Double while the amount columns are Decimal. With Option Strict
                ' Off, a Decimal multiplied by a Double compiles without a cast and yields a
                ' Double, so the result carries binary rounding. For example, 0.1 + 0.2 as Double
                ' is 0.30000000000000004, but as Decimal it is exactly 0.3. Convert with CDec
                ' before combining this column with Decimal columns when an exact result is
                ' needed.
                Me.columnExchgRate = New Global.System.Data.DataColumn("ExchgRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExchgRate)
                Me.columnUnrealisedGainsStock = New Global.System.Data.DataColumn("UnrealisedGainsStock", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                ' UnrealisedGainsStock, UnrealisedGainsExchg, AccruedInterest, AmortAccreation and
                ' Diminution are each followed directly by their DR and CR String columns.
                ' Positional code such as ItemArray must keep the amount, DR, CR order for every
                ' one of these groups.
                MyBase.Columns.Add(Me.columnUnrealisedGainsStock)
                Me.columnDRGainsStock = New Global.System.Data.DataColumn("DRGainsStock", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                ' DRGainsStock and CRGainsStock hold text, not amounts. With Option Strict Off,
                ' subtracting or multiplying their values converts the text to a number at run
                ' time. Text that is not numeric then throws InvalidCastException.
                MyBase.Columns.Add(Me.columnDRGainsStock)
                Me.columnCRGainsStock = New Global.System.Data.DataColumn("CRGainsStock", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCRGainsStock)
                Me.columnUnrealisedGainsExchg = New Global.System.Data.DataColumn("UnrealisedGainsExchg", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnrealisedGainsExchg)
                Me.columnDRGainsExchg = New Global.System.Data.DataColumn("DRGainsExchg", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDRGainsExchg)
                Me.columnCRGainsExchg = New Global.System.Data.DataColumn("CRGainsExchg", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCRGainsExchg)
                Me.columnTIncome = New Global.System.Data.DataColumn("TIncome", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                ' TIncome, TRealisedGain, TRealisedGainFX, TUnrealisedGainsStock,
                ' TUnrealisedGainsExchg and ValGains are six further Decimal amounts. None of them
                ' has DR or CR partner columns.
                MyBase.Columns.Add(Me.columnTIncome)
                Me.columnTRealisedGain = New Global.System.Data.DataColumn("TRealisedGain", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTRealisedGain)
                Me.columnTRealisedGainFX = New Global.System.Data.DataColumn("TRealisedGainFX", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTRealisedGainFX)
                Me.columnTUnrealisedGainsStock = New Global.System.Data.DataColumn("TUnrealisedGainsStock", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTUnrealisedGainsStock)
                Me.columnTUnrealisedGainsExchg = New Global.System.Data.DataColumn("TUnrealisedGainsExchg", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTUnrealisedGainsExchg)
                Me.columnValGains = New Global.System.Data.DataColumn("ValGains", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnValGains)
                ' CheckValReturn, Ratio, PriceCurr, PurchaseYTM, ValueYTM, qRank, Duration and
                ' AmortYTM are also Double. Combining them with Decimal amounts follows the same
                ' rounding rule as ExchgRate.
                Me.columnCheckValReturn = New Global.System.Data.DataColumn("CheckValReturn", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                ' A Double column accepts Double.NaN and the infinities. These are values, not
                ' DBNull, so AllowDBNull = False does not reject them. A stored NaN then reaches
                ' later arithmetic and comparisons, where NaN = NaN is False.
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
                ' qBankAccNo is a String, so a value with leading zeros keeps them. An Integer
                ' assigned here is stored as its text form instead, for example 42 as "42",
                ' without any padding.
                MyBase.Columns.Add(Me.columnqBankAccNo)
                ' qIntSector is Short (Int16), so it holds only -32768 to 32767. Storing a larger
                ' number such as 40000 fails, because it cannot be converted to Short. The same
                ' range applies to qKLSESector, qIntSector1, Inactive, ListedFlag, IslamicFlag,
                ' iDelta and iCalcMethod.
                Me.columnqIntSector = New Global.System.Data.DataColumn("qIntSector", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqIntSector)
                Me.columnqRank = New Global.System.Data.DataColumn("qRank", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqRank)
                Me.columnBoard = New Global.System.Data.DataColumn("Board", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBoard)
                Me.columnCloseCycle = New Global.System.Data.DataColumn("CloseCycle", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                ' CloseCycle is Integer. A Double assigned here is converted with
                ' round-half-to-even, so 2.5 is stored as 2 and 3.5 as 4. A fractional value is
                ' rounded rather than rejected.
                MyBase.Columns.Add(Me.columnCloseCycle)
                Me.columnLCD = New Global.System.Data.DataColumn("LCD", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                ' LCD and NCD are both required, but no rule in this method compares two Date
                ' columns. For example, an NCD earlier than its LCD is accepted.
                MyBase.Columns.Add(Me.columnLCD)
                Me.columnNCD = New Global.System.Data.DataColumn("NCD", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNCD)
                Me.columnBndCalc_c = New Global.System.Data.DataColumn("BndCalc_c", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                ' BndCalc_c is a required Double. Converting it with CDec throws OverflowException
                ' when the cell holds NaN or an infinity, both of which the column accepts.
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
                Me.columnvaHedgeTagKey = New Global.System.Data.DataColumn("vaHedgeTagKey", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                ' vaHedgeTagKey is required and limited to 30 characters, the same limit as the DR
                ' and CR columns, though it is not part of any pair.
                MyBase.Columns.Add(Me.columnvaHedgeTagKey)
                Me.columniMultiEvtFlag = New Global.System.Data.DataColumn("iMultiEvtFlag", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columniMultiEvtFlag)
                Me.columnfPriceMultiple = New Global.System.Data.DataColumn("fPriceMultiple", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnfPriceMultiple)
                Me.columnfRefPrice = New Global.System.Data.DataColumn("fRefPrice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnfRefPrice)
                Me.columniDelta = New Global.System.Data.DataColumn("iDelta", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columniDelta)
                Me.columnValFlag = New Global.System.Data.DataColumn("ValFlag", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnValFlag)
                Me.columnDuration = New Global.System.Data.DataColumn("Duration", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDuration)
                Me.columnMaturityProfit = New Global.System.Data.DataColumn("MaturityProfit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMaturityProfit)
                Me.columnqInvType = New Global.System.Data.DataColumn("qInvType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqInvType)
                Me.columnBCC = New Global.System.Data.DataColumn("BCC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBCC)
                Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                ' KeyInDate and KeyInBy are required. No Expression copies them into KeyInDate1
                ' and KeyInBy1, so each pair is filled separately by whatever code builds the row.
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' qStockCode1 repeats an earlier name with a numeric suffix, as do qProductType1,
                ' KeyInDate1, KeyInBy1, qIntSector1, qDerLink1, qStockCode2, MaturityDate1,
                ' fPriceMultiple1 and ValMethod1. DataColumnCollection rejects a second column
                ' with an existing name by throwing DuplicateNameException, so each repeat needs
                ' its own name. Code must pick the suffixed column explicitly. A suffixed column
                ' does not share its base column's rules: qStockCode is required, but qStockCode1
                ' and qStockCode2 accept DBNull.
                Me.columnqStockCode1 = New Global.System.Data.DataColumn("qStockCode1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode1)
                Me.columnqEqtLink = New Global.System.Data.DataColumn("qEqtLink", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                ' qEqtLink, qBndLink, qCshLink and qDerLink are plain String columns. No
                ' DataRelation or foreign-key constraint is created in this method, so a link
                ' value need not match any row in any table.
                MyBase.Columns.Add(Me.columnqEqtLink)
                Me.columnqBndLink = New Global.System.Data.DataColumn("qBndLink", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqBndLink)
                Me.columnqCshLink = New Global.System.Data.DataColumn("qCshLink", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCshLink)
                Me.columnqDerLink = New Global.System.Data.DataColumn("qDerLink", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqDerLink)
                Me.columnISINCode = New Global.System.Data.DataColumn("ISINCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnISINCode)
                Me.columnqAssetClass = New Global.System.Data.DataColumn("qAssetClass", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                ' qAssetClass and ComplianceAssetClass are separate columns with the same limit of
                ' 10 characters. Nothing here keeps their values equal.
                MyBase.Columns.Add(Me.columnqAssetClass)
                Me.columnComplianceAssetClass = New Global.System.Data.DataColumn("ComplianceAssetClass", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnComplianceAssetClass)
                Me.columnStockName = New Global.System.Data.DataColumn("StockName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                ' StockName allows 200 characters and Description 500. Description has the largest
                ' finite limit in the table; only BCC has a higher setting.
                MyBase.Columns.Add(Me.columnStockName)
                Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDescription)
                Me.columnqProductType1 = New Global.System.Data.DataColumn("qProductType1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqProductType1)
                Me.columnIssuedSize = New Global.System.Data.DataColumn("IssuedSize", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnIssuedSize)
                Me.columnqIssuerCode = New Global.System.Data.DataColumn("qIssuerCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqIssuerCode)
                Me.columnqKLSESector = New Global.System.Data.DataColumn("qKLSESector", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqKLSESector)
                Me.columnqIntSector1 = New Global.System.Data.DataColumn("qIntSector1", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqIntSector1)
                Me.columnqAssetAccType = New Global.System.Data.DataColumn("qAssetAccType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqAssetAccType)
                Me.columnStockCurrency = New Global.System.Data.DataColumn("StockCurrency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStockCurrency)
                Me.columnqCountryID = New Global.System.Data.DataColumn("qCountryID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCountryID)
                Me.columnInactive = New Global.System.Data.DataColumn("Inactive", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnInactive)
                Me.columnStockCycle = New Global.System.Data.DataColumn("StockCycle", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStockCycle)
                Me.columnLowCostMV = New Global.System.Data.DataColumn("LowCostMV", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLowCostMV)
                Me.columnListedFlag = New Global.System.Data.DataColumn("ListedFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                ' Inactive, ListedFlag and IslamicFlag are Short. Assigning True stores 1, because
                ' the column converts through IConvertible. VB's CShort(True) yields -1, so the
                ' same flag lands as 1 or -1 depending on whether the caller converts it first.
                MyBase.Columns.Add(Me.columnListedFlag)
                Me.columnIslamicFlag = New Global.System.Data.DataColumn("IslamicFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnIslamicFlag)
                ' KeyInDate1 and KeyInBy1 accept DBNull, whereas KeyInDate and KeyInBy are
                ' required.
                Me.columnKeyInDate1 = New Global.System.Data.DataColumn("KeyInDate1", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate1)
                Me.columnKeyInBy1 = New Global.System.Data.DataColumn("KeyInBy1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy1)
                ' RebatableFlag is Boolean, while the other flag columns are Short or Integer. It
                ' therefore holds True or False rather than a number, and it accepts DBNull.
                Me.columnRebatableFlag = New Global.System.Data.DataColumn("RebatableFlag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
                ' Assigning the String "1" to RebatableFlag is rejected, because the text
                ' conversion accepts only forms such as "True" or "False". A nonzero number, by
                ' contrast, converts to True.
                MyBase.Columns.Add(Me.columnRebatableFlag)
                Me.columnRebateFeeRate = New Global.System.Data.DataColumn("RebateFeeRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRebateFeeRate)
                Me.columnIDSource = New Global.System.Data.DataColumn("IDSource", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnIDSource)
                Me.columnqDerLink1 = New Global.System.Data.DataColumn("qDerLink1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqDerLink1)
                Me.columnqStockCode2 = New Global.System.Data.DataColumn("qStockCode2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode2)
                Me.columnqDerType = New Global.System.Data.DataColumn("qDerType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqDerType)
                Me.columnqCPCode = New Global.System.Data.DataColumn("qCPCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCPCode)
                Me.columnExchange = New Global.System.Data.DataColumn("Exchange", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExchange)
                ' MaturityDate1 accepts DBNull, unlike MaturityDate, which is required.
                Me.columnMaturityDate1 = New Global.System.Data.DataColumn("MaturityDate1", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                ' Reading MaturityDate1 through the row indexer returns DBNull.Value when it is
                ' empty. Passing that straight to CDate throws InvalidCastException.
                MyBase.Columns.Add(Me.columnMaturityDate1)
                ' fPriceMultiple1 accepts DBNull, unlike fPriceMultiple, which is required.
                Me.columnfPriceMultiple1 = New Global.System.Data.DataColumn("fPriceMultiple1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnfPriceMultiple1)
                Me.columniContractMultiple = New Global.System.Data.DataColumn("iContractMultiple", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columniContractMultiple)
                Me.columnmnSpotMthDep = New Global.System.Data.DataColumn("mnSpotMthDep", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                ' The four mn columns are Decimal and accept DBNull. Under Option Strict Off,
                ' adding a number to a value read from one of them throws InvalidCastException
                ' when the cell holds DBNull.
                MyBase.Columns.Add(Me.columnmnSpotMthDep)
                Me.columnmnBackMthDep = New Global.System.Data.DataColumn("mnBackMthDep", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnmnBackMthDep)
                Me.columnmnSpreadDep = New Global.System.Data.DataColumn("mnSpreadDep", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnmnSpreadDep)
                Me.columnmnClearingFee = New Global.System.Data.DataColumn("mnClearingFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnmnClearingFee)
                Me.columniMaxContractLimit = New Global.System.Data.DataColumn("iMaxContractLimit", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columniMaxContractLimit)
                Me.columnvaOptType_PutCall = New Global.System.Data.DataColumn("vaOptType_PutCall", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                ' vaOptType_PutCall allows 3 characters and vaOptType_AE only 1. Both accept
                ' DBNull.
                MyBase.Columns.Add(Me.columnvaOptType_PutCall)
                Me.columnvaOptType_AE = New Global.System.Data.DataColumn("vaOptType_AE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnvaOptType_AE)
                Me.columnfStrikePrice = New Global.System.Data.DataColumn("fStrikePrice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnfStrikePrice)
                Me.columnvaLinkedAsset = New Global.System.Data.DataColumn("vaLinkedAsset", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnvaLinkedAsset)
                Me.columnfIntRate = New Global.System.Data.DataColumn("fIntRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnfIntRate)
                ' dtLCD and dtNCD accept DBNull, whereas LCD and NCD are required.
                Me.columndtLCD = New Global.System.Data.DataColumn("dtLCD", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columndtLCD)
                Me.columndtNCD = New Global.System.Data.DataColumn("dtNCD", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columndtNCD)
                Me.columnqCurrencyCode = New Global.System.Data.DataColumn("qCurrencyCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCurrencyCode)
                Me.columnvaFloatIndex = New Global.System.Data.DataColumn("vaFloatIndex", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnvaFloatIndex)
                Me.columniFrecuency = New Global.System.Data.DataColumn("iFrecuency", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columniFrecuency)
                Me.columnBasis = New Global.System.Data.DataColumn("Basis", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBasis)
                Me.columnqFloatCurrency = New Global.System.Data.DataColumn("qFloatCurrency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFloatCurrency)
                Me.columniCalcMethod = New Global.System.Data.DataColumn("iCalcMethod", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columniCalcMethod)
                Me.columnqCurrencyPair = New Global.System.Data.DataColumn("qCurrencyPair", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCurrencyPair)
                Me.columnAmortYTM = New Global.System.Data.DataColumn("AmortYTM", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAmortYTM)
                Me.columnAccruedInterestSC = New Global.System.Data.DataColumn("AccruedInterestSC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAccruedInterestSC)
                Me.columnAccIntFx = New Global.System.Data.DataColumn("AccIntFx", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                ' AccIntFx and its Dr/Cr columns use mixed-case prefixes, unlike DRAccruedInt. A
                ' by-name lookup in the column collection first tries an exact match and then
                ' falls back to a case-insensitive one, so row("dramortaccrefx") still finds
                ' DrAmortAccreFX.
                MyBase.Columns.Add(Me.columnAccIntFx)
                Me.columnDrAccIntFx = New Global.System.Data.DataColumn("DrAccIntFx", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDrAccIntFx)
                Me.columnCrAccIntFx = New Global.System.Data.DataColumn("CrAccIntFx", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCrAccIntFx)
                Me.columnAmortAccreationSC = New Global.System.Data.DataColumn("AmortAccreationSC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAmortAccreationSC)
                Me.columnAmortAccreFX = New Global.System.Data.DataColumn("AmortAccreFX", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAmortAccreFX)
                Me.columnDrAmortAccreFX = New Global.System.Data.DataColumn("DrAmortAccreFX", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDrAmortAccreFX)
                Me.columnCrAmortAccreFX = New Global.System.Data.DataColumn("CrAmortAccreFX", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCrAmortAccreFX)
                Me.columnECLTest = New Global.System.Data.DataColumn("ECLTest", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnECLTest)
                Me.columnValMethod = New Global.System.Data.DataColumn("ValMethod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                ' ValMethod is required here, while ValMethod1 at the end of the list accepts
                ' DBNull. Each has its own DataColumn.
                MyBase.Columns.Add(Me.columnValMethod)
                Me.columnWTHTax = New Global.System.Data.DataColumn("WTHTax", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnWTHTax)
                Me.columnDrWTHTax = New Global.System.Data.DataColumn("DrWTHTax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDrWTHTax)
                Me.columnCrWTHTax = New Global.System.Data.DataColumn("CrWTHTax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCrWTHTax)
                Me.columnCshMstAccruedValuation = New Global.System.Data.DataColumn("CshMstAccruedValuation", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                ' CshMstAccruedValuation is an Integer that the block below makes required, so a
                ' row needs a whole number here before it can be added.
                MyBase.Columns.Add(Me.columnCshMstAccruedValuation)
                Me.columnPreAcqFC = New Global.System.Data.DataColumn("PreAcqFC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPreAcqFC)
                Me.columnGLPrefix = New Global.System.Data.DataColumn("GLPrefix", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                ' GLPrefix, qAgentCode and qUTFLink come near the end of the ordinal list.
                ' Positional code must supply their values after the WTHTax group.
                MyBase.Columns.Add(Me.columnGLPrefix)
                Me.columnqAgentCode = New Global.System.Data.DataColumn("qAgentCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqAgentCode)
                Me.columnqUTFLink = New Global.System.Data.DataColumn("qUTFLink", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqUTFLink)
                Me.columnValMethod1 = New Global.System.Data.DataColumn("ValMethod1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                ' ValMethod1 is the last column added, so it takes the highest ordinal. A column
                ' added after it would shift no existing ordinal, unlike one inserted earlier.
                MyBase.Columns.Add(Me.columnValMethod1)
                ' Nullability and length rules are applied only after every column has been added,
                ' while the table still has no rows. Setting AllowDBNull to False on a column that
                ' already holds DBNull throws, so these lines must keep running before any data is
                ' loaded. No DefaultValue is set anywhere here, so a new row starts with DBNull in
                ' every column. Each AllowDBNull = False column must therefore be assigned before
                ' the row is added, or Rows.Add throws NoNullAllowedException.
                Me.columnqMasterFlag.AllowDBNull = false
                Me.columnHistoryDate.AllowDBNull = false
                ' AllowDBNull also shapes the XML schema the DataSet writes. A nullable column's
                ' element is written with minOccurs="0", while a required column such as qMasterID
                ' is written without it, so its element is mandatory in a document checked against
                ' that schema.
                Me.columnqMasterID.AllowDBNull = false
                ' MaxLength is checked only for String columns. Storing a longer string throws
                ' instead of truncating; for example, a 101-character qMasterID is rejected.
                Me.columnqMasterID.MaxLength = 100
                Me.columnqProductType.AllowDBNull = false
                ' qProductType is limited to 3 characters, the same limit as qProductType1,
                ' qDerType, qAssetAccType, StockCurrency, qCurrencyCode, qFloatCurrency and
                ' ValMethod.
                Me.columnqProductType.MaxLength = 3
                Me.columnPurchaseDate.AllowDBNull = false
                Me.columnMarketValueDate.AllowDBNull = false
                Me.columnMaturityDate.AllowDBNull = false
                Me.columnqFundCode.AllowDBNull = false
                ' A set MaxLength is also written as a maxLength restriction when the DataSet
                ' writes its XML schema, so the 15-character limit on qFundCode travels with the
                ' schema. Nothing trims strings, so trailing spaces count toward the limit.
                Me.columnqFundCode.MaxLength = 15
                Me.columnqStockCode.AllowDBNull = false
                ' qStockCode and ParcelID are limited to 50 characters, as are qStockCode1,
                ' qStockCode2, ISINCode and the link columns.
                Me.columnqStockCode.MaxLength = 50
                Me.columnParcelID.AllowDBNull = false
                Me.columnParcelID.MaxLength = 50
                Me.columnUnitFaceValue.AllowDBNull = false
                Me.columnCostSC.AllowDBNull = false
                Me.columnCostFC.AllowDBNull = false
                Me.columnDevCostFC.AllowDBNull = false
                Me.columnStatus.AllowDBNull = false
                ' Status holds at most one character and is required.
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
                ' Every DR/CR and Dr/Cr pair in this block has the same two rules: at most 30
                ' characters, and no DBNull. A row cannot be added until both sides of each pair
                ' hold a string.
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
                ' The required Double columns from CheckValReturn to ValueYTM need a value before
                ' Rows.Add. NaN satisfies that rule.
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
                ' Board is limited to 2 characters and is required.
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
                ' vaHedgeTagKey is required, so a row needs at least some string here even though
                ' the column is not a DR or CR pair member.
                Me.columnvaHedgeTagKey.AllowDBNull = false
                Me.columnvaHedgeTagKey.MaxLength = 30
                Me.columniMultiEvtFlag.AllowDBNull = false
                Me.columnfPriceMultiple.AllowDBNull = false
                Me.columnfRefPrice.AllowDBNull = false
                Me.columniDelta.AllowDBNull = false
                Me.columnValFlag.AllowDBNull = false
                Me.columnDuration.AllowDBNull = false
                Me.columnMaturityProfit.AllowDBNull = false
                Me.columnqInvType.AllowDBNull = false
                ' qInvType is limited to 10 characters, like qAssetClass, ComplianceAssetClass and
                ' vaFloatIndex.
                Me.columnqInvType.MaxLength = 10
                Me.columnBCC.AllowDBNull = false
                ' A MaxLength of Int32.MaxValue (2147483647) means no practical length check
                ' applies, the same effect as the default of -1.
                Me.columnBCC.MaxLength = 2147483647
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                ' KeyInBy and KeyInBy1 both allow 20 characters, so a value that fits one fits the
                ' other. Only KeyInBy is required.
                Me.columnKeyInBy.MaxLength = 20
                ' From qStockCode1 on, the string columns get a MaxLength but no AllowDBNull line,
                ' so they accept DBNull. Check row.IsNull before converting their values. The
                ' non-string columns never named in this block also accept DBNull. Examples are
                ' IssuedSize, StockCycle, RebateFeeRate, the mn columns, iContractMultiple,
                ' fStrikePrice, fIntRate, dtLCD, dtNCD, iFrecuency and Basis.
                Me.columnqStockCode1.MaxLength = 50
                Me.columnqEqtLink.MaxLength = 50
                Me.columnqBndLink.MaxLength = 50
                Me.columnqCshLink.MaxLength = 50
                Me.columnqDerLink.MaxLength = 50
                Me.columnISINCode.MaxLength = 50
                Me.columnqAssetClass.MaxLength = 10
                Me.columnComplianceAssetClass.MaxLength = 10
                Me.columnStockName.MaxLength = 200
                Me.columnDescription.MaxLength = 500
                Me.columnqProductType1.MaxLength = 3
                Me.columnqIssuerCode.MaxLength = 20
                Me.columnqAssetAccType.MaxLength = 3
                Me.columnStockCurrency.MaxLength = 3
                ' qCountryID allows 2 characters and accepts DBNull. A three-character value is
                ' rejected while a missing one is not.
                Me.columnqCountryID.MaxLength = 2
                Me.columnKeyInBy1.MaxLength = 20
                Me.columnqDerLink1.MaxLength = 50
                Me.columnqStockCode2.MaxLength = 50
                Me.columnqDerType.MaxLength = 3
                Me.columnqCPCode.MaxLength = 20
                ' Exchange allows 4 characters: a four-character value is stored, and a
                ' five-character one is rejected.
                Me.columnExchange.MaxLength = 4
                Me.columnvaOptType_PutCall.MaxLength = 3
                ' vaOptType_AE allows a single character, the same limit as Status, but unlike
                ' Status it accepts DBNull.
                Me.columnvaOptType_AE.MaxLength = 1
                Me.columnvaLinkedAsset.MaxLength = 20
                Me.columnqCurrencyCode.MaxLength = 3
                Me.columnvaFloatIndex.MaxLength = 10
                Me.columnqFloatCurrency.MaxLength = 3
                ' qCurrencyPair allows 7 characters: a seven-character value fits and an
                ' eight-character one is rejected.
                Me.columnqCurrencyPair.MaxLength = 7
                ' AmortYTM and the columns after it are required again, even though they come
                ' after the nullable group in ordinal order. Nullability follows each column, not
                ' its position.
                Me.columnAmortYTM.AllowDBNull = false
                Me.columnAccruedInterestSC.AllowDBNull = false
                Me.columnAccIntFx.AllowDBNull = false
                Me.columnDrAccIntFx.AllowDBNull = false
                Me.columnDrAccIntFx.MaxLength = 30
                Me.columnCrAccIntFx.AllowDBNull = false
                Me.columnCrAccIntFx.MaxLength = 30
                Me.columnAmortAccreationSC.AllowDBNull = false
                Me.columnAmortAccreFX.AllowDBNull = false
                Me.columnDrAmortAccreFX.AllowDBNull = false
                Me.columnDrAmortAccreFX.MaxLength = 30
                Me.columnCrAmortAccreFX.AllowDBNull = false
                Me.columnCrAmortAccreFX.MaxLength = 30
                ' ECLTest is an Integer made required here. It has no DefaultValue, so it starts
                ' as DBNull in each new row.
                Me.columnECLTest.AllowDBNull = false
                ' ValMethod is required, whereas ValMethod1 accepts DBNull. Both are limited to 3
                ' characters.
                Me.columnValMethod.AllowDBNull = false
                Me.columnValMethod.MaxLength = 3
                Me.columnWTHTax.AllowDBNull = false
                Me.columnDrWTHTax.AllowDBNull = false
                Me.columnDrWTHTax.MaxLength = 30
                Me.columnCrWTHTax.AllowDBNull = false
                Me.columnCrWTHTax.MaxLength = 30
                ' CshMstAccruedValuation and PreAcqFC join the required columns here, although
                ' they follow nullable ones in ordinal order.
                Me.columnCshMstAccruedValuation.AllowDBNull = false
                Me.columnPreAcqFC.AllowDBNull = false
                Me.columnGLPrefix.AllowDBNull = false
                ' GLPrefix is limited to 25 characters and qAgentCode to 15, and both are
                ' required.
                Me.columnGLPrefix.MaxLength = 25
                Me.columnqAgentCode.AllowDBNull = false
                Me.columnqAgentCode.MaxLength = 15
                ' qUTFLink shares the 50-character limit of the other link columns and, like them,
                ' accepts DBNull.
                Me.columnqUTFLink.MaxLength = 50
                ' This is the last schema step. A column's DataType cannot be changed once the
                ' table holds data, so any type change belongs in the constructor calls above
                ' rather than being made later.
                Me.columnValMethod1.MaxLength = 3
            End Sub
            
        End Class
        
    End Class
    
End Namespace
