' Defines the schema and row handling of one strongly typed DataTable nested inside the DsProGenBo
' DataSet. InitClass creates every DataColumn with its CLR type and adds it to the table. It then
' marks which columns refuse DBNull and caps the length of string columns. NewRowFromBuilder and
' GetRowType make the table create and report instances of the nested typed row class, so
' NewpLorvoVexPositionMstHstSelectMstNProdDetailRow and OnRowChanged can cast without checking.
' OnRowChanged lets the base DataTable notify first and then raises the typed change event, but
' only when a handler is attached. Option Strict Off permits implicit narrowing conversions and
' late binding anywhere in this file.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_OmgeoAdapter
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class pLorvoVexPositionMstHstSelectMstNProdDetailDataTable
            Inherits Global.System.Data.TypedTableBase(Of pLorvoVexPositionMstHstSelectMstNProdDetailRow)
            
            ''' <summary>
            ''' Builds the column set in two passes. First every column is created and appended, and
            ''' only afterwards are the null and length rules applied through the stored field
            ''' references. Columns receive ordinals in the order they are appended, so ItemArray
            ''' and Rows.Add with a value list must supply values in exactly this sequence.
            ''' Inserting, removing or reordering a line here shifts the position of every later
            ''' column. No column is given an expression, default value, primary key or unique
            ''' constraint here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Each column is built from a name, a CLR type, no expression and
                ' MappingType.Element. Passing Nothing as the expression means the value is
                ' stored, not computed. MappingType.Element makes WriteXml emit the value as a
                ' child element of the row. qMasterFlag is appended first, so it sits at ordinal
                ' 0. No DefaultValue is set, so a freshly created row holds DBNull here until
                ' something is assigned.
                Me.columnqMasterFlag = New Global.System.Data.DataColumn("qMasterFlag", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                ' The field and the Columns collection refer to the same DataColumn object, so the
                ' field and a name lookup such as Columns("qMasterFlag") return one instance. The
                ' constructor's name string is what by-name lookups and a data adapter's default
                ' column mapping match against. Renaming it changes which source column fills this
                ' one.
                MyBase.Columns.Add(Me.columnqMasterFlag)
                ' HistoryDate takes ordinal 1 and qMasterID ordinal 2. A value list given to
                ' Rows.Add fills columns positionally: Rows.Add(1, someDate, "X", ...) puts 1 into
                ' qMasterFlag, someDate into HistoryDate and "X" into qMasterID. No DateTimeMode
                ' is set on any Date column, so each keeps the DataColumn default of
                ' UnspecifiedLocal.
                Me.columnHistoryDate = New Global.System.Data.DataColumn("HistoryDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnHistoryDate)
                ' String columns start with the DataColumn default MaxLength of -1, meaning
                ' unlimited. Their real limits are applied in the second pass, so nothing here
                ' restricts length yet.
                Me.columnqMasterID = New Global.System.Data.DataColumn("qMasterID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqMasterID)
                Me.columnqProductType = New Global.System.Data.DataColumn("qProductType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqProductType)
                ' PurchaseDate, MarketValueDate and MaturityDate are typed Date, and all three are
                ' made non-null below. Because none has a DefaultValue, each must be assigned on a
                ' new row before the row is added.
                Me.columnPurchaseDate = New Global.System.Data.DataColumn("PurchaseDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPurchaseDate)
                Me.columnMarketValueDate = New Global.System.Data.DataColumn("MarketValueDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMarketValueDate)
                Me.columnMaturityDate = New Global.System.Data.DataColumn("MaturityDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMaturityDate)
                ' qFundCode, qStockCode and ParcelID are all made non-null below, with limits of
                ' 15, 50 and 50 characters.
                Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnqStockCode = New Global.System.Data.DataColumn("qStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnParcelID = New Global.System.Data.DataColumn("ParcelID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnParcelID)
                ' From UnitFaceValue onward the amount columns are Decimal, which stores base-10
                ' values exactly. For example, 0.1 + 0.2 is exactly 0.3 in Decimal, while the same
                ' sum in a Double would not compare equal to 0.3. This matters when rows are
                ' totalled, for example with Compute("Sum(CostSC)", filter), because a Decimal
                ' total stays exact.
                Me.columnUnitFaceValue = New Global.System.Data.DataColumn("UnitFaceValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnitFaceValue)
                Me.columnCostSC = New Global.System.Data.DataColumn("CostSC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCostSC)
                Me.columnCostFC = New Global.System.Data.DataColumn("CostFC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCostFC)
                Me.columnDevCostFC = New Global.System.Data.DataColumn("DevCostFC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDevCostFC)
                ' Status is a String column capped at one character in the second pass, so "A" is
                ' accepted and "AB" is rejected.
                Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStatus)
                ' BookValue through LastMarketValue are Decimal and non-null. Each must receive a
                ' value before a row holding them can be added.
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
                ' ExchgRate is Double while the amounts around it are Decimal. In VB, multiplying
                ' a Decimal by a Double yields a Double, so combining ExchgRate with a value such
                ' as CostFC gives a binary floating-point result. Storing that result back into a
                ' Decimal column converts it again, implicitly under Option Strict Off.
                Me.columnExchgRate = New Global.System.Data.DataColumn("ExchgRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExchgRate)
                Me.columnUnrealisedGainsStock = New Global.System.Data.DataColumn("UnrealisedGainsStock", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnrealisedGainsStock)
                ' Several Decimal amounts here are followed by a String pair whose names start
                ' with DR and CR. Every such pair is made non-null and capped at 30 characters
                ' below, so both strings must be set before the row can be added.
                Me.columnDRGainsStock = New Global.System.Data.DataColumn("DRGainsStock", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDRGainsStock)
                Me.columnCRGainsStock = New Global.System.Data.DataColumn("CRGainsStock", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCRGainsStock)
                ' UnrealisedGainsExchg repeats the same pattern: a Decimal amount followed by its
                ' DR and CR text columns, DRGainsExchg and CRGainsExchg.
                Me.columnUnrealisedGainsExchg = New Global.System.Data.DataColumn("UnrealisedGainsExchg", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnrealisedGainsExchg)
                Me.columnDRGainsExchg = New Global.System.Data.DataColumn("DRGainsExchg", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDRGainsExchg)
                Me.columnCRGainsExchg = New Global.System.Data.DataColumn("CRGainsExchg", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCRGainsExchg)
                Me.columnValGains = New Global.System.Data.DataColumn("ValGains", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnValGains)
                ' CheckValReturn through ValueYTM are Double. Comparisons on them should allow a
                ' tolerance, because a Double cannot hold most decimal fractions exactly.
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
                ' AccruedInterest, AmortAccreation and Diminution each follow the same shape: a
                ' Decimal amount plus a DR and CR String pair, all non-null and limited to 30
                ' characters.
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
                ' qBankAccNo is a non-null string capped at 20 characters.
                Me.columnqBankAccNo = New Global.System.Data.DataColumn("qBankAccNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqBankAccNo)
                ' Short columns hold Int16 values from -32768 to 32767. Assigning a number outside
                ' that range, such as 40000, makes the column throw an exception instead of
                ' wrapping.
                Me.columnqIntSector = New Global.System.Data.DataColumn("qIntSector", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqIntSector)
                ' qRank is Double, while BND_qRank further down is also Double but accepts DBNull.
                Me.columnqRank = New Global.System.Data.DataColumn("qRank", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqRank)
                Me.columnBoard = New Global.System.Data.DataColumn("Board", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBoard)
                ' CloseCycle is Integer, the full 32-bit range.
                Me.columnCloseCycle = New Global.System.Data.DataColumn("CloseCycle", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCloseCycle)
                ' LCD and NCD are non-null Date columns. BND_LCD and BND_NCD further down have the
                ' same type but accept DBNull.
                Me.columnLCD = New Global.System.Data.DataColumn("LCD", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLCD)
                Me.columnNCD = New Global.System.Data.DataColumn("NCD", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNCD)
                Me.columnBndCalc_c = New Global.System.Data.DataColumn("BndCalc_c", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBndCalc_c)
                ' ExFaceValue through TestValue are non-null Decimal amounts.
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
                ' vaHedgeTagKey is a non-null string limited to 30 characters.
                Me.columnvaHedgeTagKey = New Global.System.Data.DataColumn("vaHedgeTagKey", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnvaHedgeTagKey)
                ' Prefixes such as the i in iMultiEvtFlag and iDelta or the f in fPriceMultiple do
                ' not decide a column's storage; the GetType argument does. For example,
                ' iMultiEvtFlag is Integer while iDelta is Short, and both fPriceMultiple and
                ' fRefPrice are Double.
                Me.columniMultiEvtFlag = New Global.System.Data.DataColumn("iMultiEvtFlag", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columniMultiEvtFlag)
                Me.columnfPriceMultiple = New Global.System.Data.DataColumn("fPriceMultiple", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnfPriceMultiple)
                Me.columnfRefPrice = New Global.System.Data.DataColumn("fRefPrice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnfRefPrice)
                Me.columniDelta = New Global.System.Data.DataColumn("iDelta", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columniDelta)
                ' KeyInDate and KeyInBy are both non-null. KeyInBy is capped at 20 characters.
                Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' Columns prefixed Sec_ repeat names that appear earlier in the table, such as
                ' qStockCode and qProductType. Adding a second column with an identical name would
                ' throw DuplicateNameException, so the prefix is what lets both exist side by
                ' side. Each Sec_ string carries the same length limit as its unprefixed
                ' counterpart.
                Me.columnSec_qStockCode = New Global.System.Data.DataColumn("Sec_qStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSec_qStockCode)
                ' qEqtLink, qBndLink, qCshLink and qDerLink are all non-null strings limited to 50
                ' characters.
                Me.columnqEqtLink = New Global.System.Data.DataColumn("qEqtLink", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqEqtLink)
                Me.columnqBndLink = New Global.System.Data.DataColumn("qBndLink", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqBndLink)
                Me.columnqCshLink = New Global.System.Data.DataColumn("qCshLink", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCshLink)
                Me.columnqDerLink = New Global.System.Data.DataColumn("qDerLink", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqDerLink)
                ' ISINCode, qAssetClass, StockName and Description are non-null strings with
                ' limits of 50, 10, 50 and 70 characters.
                Me.columnISINCode = New Global.System.Data.DataColumn("ISINCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnISINCode)
                Me.columnqAssetClass = New Global.System.Data.DataColumn("qAssetClass", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqAssetClass)
                Me.columnStockName = New Global.System.Data.DataColumn("StockName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStockName)
                Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDescription)
                Me.columnSec_qProductType = New Global.System.Data.DataColumn("Sec_qProductType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSec_qProductType)
                ' IssuedSize is Double and qIssuerCode is a string limited to 20 characters.
                Me.columnIssuedSize = New Global.System.Data.DataColumn("IssuedSize", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnIssuedSize)
                Me.columnqIssuerCode = New Global.System.Data.DataColumn("qIssuerCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqIssuerCode)
                ' qKLSESector and Sec_qIntSector are Short, the same type as qIntSector, so their
                ' values can be compared without conversion.
                Me.columnqKLSESector = New Global.System.Data.DataColumn("qKLSESector", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqKLSESector)
                Me.columnSec_qIntSector = New Global.System.Data.DataColumn("Sec_qIntSector", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSec_qIntSector)
                Me.columnqAssetAccType = New Global.System.Data.DataColumn("qAssetAccType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqAssetAccType)
                Me.columnStockCurrency = New Global.System.Data.DataColumn("StockCurrency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStockCurrency)
                Me.columnqCountryID = New Global.System.Data.DataColumn("qCountryID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCountryID)
                ' Inactive, ListedFlag and IslamicFlag are Short, and StockCycle and LowCostMV are
                ' Integer. None of them is Boolean, so tests on them compare numbers.
                ' BND_SpecialValuation is the only Boolean column in the table.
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
                ' Sec_KeyInDate and Sec_KeyInBy are the last columns that the second pass makes
                ' non-null.
                Me.columnSec_KeyInDate = New Global.System.Data.DataColumn("Sec_KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSec_KeyInDate)
                Me.columnSec_KeyInBy = New Global.System.Data.DataColumn("Sec_KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSec_KeyInBy)
                ' Every column from DEV_qDerType to CSH_Basis is left with the default AllowDBNull
                ' of True. A row can therefore be added with all of them unassigned. Code that
                ' reads them as typed values must test for DBNull first.
                Me.columnDEV_qDerType = New Global.System.Data.DataColumn("DEV_qDerType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDEV_qDerType)
                Me.columnDEV_CPCode = New Global.System.Data.DataColumn("DEV_CPCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDEV_CPCode)
                Me.columnDEV_Exchange = New Global.System.Data.DataColumn("DEV_Exchange", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDEV_Exchange)
                Me.columnDEV_MaturityDate = New Global.System.Data.DataColumn("DEV_MaturityDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDEV_MaturityDate)
                Me.columnDEV_DerTypeDescription = New Global.System.Data.DataColumn("DEV_DerTypeDescription", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDEV_DerTypeDescription)
                ' The BND_ block mixes Double, String, Short, Date and Boolean columns, and all of
                ' them accept DBNull.
                Me.columnBND_qRank = New Global.System.Data.DataColumn("BND_qRank", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBND_qRank)
                Me.columnBND_SingleIssue = New Global.System.Data.DataColumn("BND_SingleIssue", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBND_SingleIssue)
                Me.columnBND_Frequency = New Global.System.Data.DataColumn("BND_Frequency", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBND_Frequency)
                Me.columnBND_Coupon = New Global.System.Data.DataColumn("BND_Coupon", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBND_Coupon)
                Me.columnBND_MaturityDate = New Global.System.Data.DataColumn("BND_MaturityDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBND_MaturityDate)
                ' BND_ExcelBasis and BND_HolBasis are Short, so they hold whole numbers only; a
                ' fractional value assigned to them is converted to a whole number or rejected.
                Me.columnBND_ExcelBasis = New Global.System.Data.DataColumn("BND_ExcelBasis", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBND_ExcelBasis)
                Me.columnBND_HolBasis = New Global.System.Data.DataColumn("BND_HolBasis", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBND_HolBasis)
                Me.columnBND_Spread = New Global.System.Data.DataColumn("BND_Spread", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBND_Spread)
                Me.columnBND_LCDAdj = New Global.System.Data.DataColumn("BND_LCDAdj", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBND_LCDAdj)
                Me.columnBND_NCDAdj = New Global.System.Data.DataColumn("BND_NCDAdj", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBND_NCDAdj)
                ' BND_LCD, BND_NCD and BND_MaturityDate4NCD are nullable Date columns, unlike the
                ' non-null LCD, NCD and MaturityDate earlier in the table.
                Me.columnBND_LCD = New Global.System.Data.DataColumn("BND_LCD", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBND_LCD)
                Me.columnBND_NCD = New Global.System.Data.DataColumn("BND_NCD", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBND_NCD)
                Me.columnBND_MaturityDate4NCD = New Global.System.Data.DataColumn("BND_MaturityDate4NCD", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBND_MaturityDate4NCD)
                Me.columnBND_qBondType = New Global.System.Data.DataColumn("BND_qBondType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBND_qBondType)
                ' BND_SpecialValuation is a nullable Boolean, so it can hold True, False or
                ' DBNull. A check for True alone treats a DBNull row the same as False.
                Me.columnBND_SpecialValuation = New Global.System.Data.DataColumn("BND_SpecialValuation", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBND_SpecialValuation)
                Me.columnBND_CreditScore = New Global.System.Data.DataColumn("BND_CreditScore", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBND_CreditScore)
                Me.columnBND_Term = New Global.System.Data.DataColumn("BND_Term", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBND_Term)
                Me.columnBND_SecuredFlag = New Global.System.Data.DataColumn("BND_SecuredFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBND_SecuredFlag)
                ' EQT_PaidUpCapital is Double, unlike the Decimal amounts in the non-null part of
                ' the table.
                Me.columnEQT_PaidUpCapital = New Global.System.Data.DataColumn("EQT_PaidUpCapital", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEQT_PaidUpCapital)
                Me.columnEQT_UnitTrust = New Global.System.Data.DataColumn("EQT_UnitTrust", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEQT_UnitTrust)
                Me.columnCSH_qCPCode = New Global.System.Data.DataColumn("CSH_qCPCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCSH_qCPCode)
                Me.columnCSH_qCshType = New Global.System.Data.DataColumn("CSH_qCshType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCSH_qCshType)
                Me.columnCSH_ForeignBnk = New Global.System.Data.DataColumn("CSH_ForeignBnk", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCSH_ForeignBnk)
                ' CSH_Basis is appended last, so it has the highest ordinal and is the final entry
                ' in a row's ItemArray.
                Me.columnCSH_Basis = New Global.System.Data.DataColumn("CSH_Basis", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCSH_Basis)
                ' The rules pass starts here, after every column exists. The AllowDBNull = False
                ' check runs when a row is added or when a change to an attached row is committed,
                ' not while a detached row is being filled. For example, a new row that still
                ' holds DBNull in qMasterFlag makes Rows.Add throw NoNullAllowedException.
                Me.columnqMasterFlag.AllowDBNull = false
                Me.columnHistoryDate.AllowDBNull = false
                Me.columnqMasterID.AllowDBNull = false
                ' MaxLength applies to String columns and is checked when a value is set. A
                ' 100-character qMasterID is accepted, while a 101-character one makes the
                ' assignment throw ArgumentException.
                Me.columnqMasterID.MaxLength = 100
                Me.columnqProductType.AllowDBNull = false
                ' qProductType, Sec_qProductType, qAssetAccType and StockCurrency all share a
                ' limit of 3, so a four-character value such as "ABCD" fails on any of them.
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
                ' With a limit of 1, Status can never hold more than a single character.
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
                ' All DR and CR text columns share the 30-character limit, so a value that fits
                ' one of them fits any other.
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
                ' qBankAccNo is limited to 20 characters, the same as qIssuerCode, KeyInBy and
                ' Sec_KeyInBy.
                Me.columnqBankAccNo.MaxLength = 20
                Me.columnqIntSector.AllowDBNull = false
                Me.columnqRank.AllowDBNull = false
                Me.columnBoard.AllowDBNull = false
                ' Board and qCountryID are each limited to 2 characters.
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
                ' vaHedgeTagKey shares the 30-character limit of the DR and CR columns.
                Me.columnvaHedgeTagKey.MaxLength = 30
                Me.columniMultiEvtFlag.AllowDBNull = false
                Me.columnfPriceMultiple.AllowDBNull = false
                Me.columnfRefPrice.AllowDBNull = false
                Me.columniDelta.AllowDBNull = false
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                ' KeyInBy and Sec_KeyInBy both allow 20 characters, so a value copied from one
                ' into the other always fits.
                Me.columnKeyInBy.MaxLength = 20
                Me.columnSec_qStockCode.AllowDBNull = false
                ' Sec_qStockCode matches qStockCode's limit of 50, so values copied between them
                ' always fit.
                Me.columnSec_qStockCode.MaxLength = 50
                Me.columnqEqtLink.AllowDBNull = false
                Me.columnqEqtLink.MaxLength = 50
                Me.columnqBndLink.AllowDBNull = false
                Me.columnqBndLink.MaxLength = 50
                Me.columnqCshLink.AllowDBNull = false
                Me.columnqCshLink.MaxLength = 50
                Me.columnqDerLink.AllowDBNull = false
                Me.columnqDerLink.MaxLength = 50
                Me.columnISINCode.AllowDBNull = false
                Me.columnISINCode.MaxLength = 50
                Me.columnqAssetClass.AllowDBNull = false
                Me.columnqAssetClass.MaxLength = 10
                Me.columnStockName.AllowDBNull = false
                Me.columnStockName.MaxLength = 50
                Me.columnDescription.AllowDBNull = false
                ' Description's limit of 70 is the largest in the table after qMasterID's 100.
                Me.columnDescription.MaxLength = 70
                Me.columnSec_qProductType.AllowDBNull = false
                Me.columnSec_qProductType.MaxLength = 3
                Me.columnIssuedSize.AllowDBNull = false
                Me.columnqIssuerCode.AllowDBNull = false
                Me.columnqIssuerCode.MaxLength = 20
                Me.columnqKLSESector.AllowDBNull = false
                Me.columnSec_qIntSector.AllowDBNull = false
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
                Me.columnSec_KeyInDate.AllowDBNull = false
                ' Sec_KeyInBy is the last column given AllowDBNull = False. Nothing after it
                ' refuses DBNull.
                Me.columnSec_KeyInBy.AllowDBNull = false
                Me.columnSec_KeyInBy.MaxLength = 20
                ' The remaining lines set only length limits, so these columns still accept
                ' DBNull, but any non-null value must fit. For example, DEV_Exchange accepts at
                ' most 4 characters, and DEV_qDerType and CSH_qCshType at most 3.
                Me.columnDEV_qDerType.MaxLength = 3
                Me.columnDEV_CPCode.MaxLength = 20
                Me.columnDEV_Exchange.MaxLength = 4
                Me.columnDEV_DerTypeDescription.MaxLength = 50
                ' BND_SingleIssue shares the 15-character limit of qFundCode.
                Me.columnBND_SingleIssue.MaxLength = 15
                Me.columnBND_qBondType.MaxLength = 50
                Me.columnEQT_UnitTrust.MaxLength = 3
                Me.columnCSH_qCPCode.MaxLength = 20
                Me.columnCSH_qCshType.MaxLength = 3
            End Sub
            
            ''' <summary>
            ''' Returns a new detached row shaped by this table's columns. The row is not part of
            ''' Rows until it is passed to Rows.Add, so until then it appears in no Select, Compute
            ''' or enumeration of the table. Every column starts as DBNull because none has a
            ''' DefaultValue, so each non-null column must be set before the row is added.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpLorvoVexPositionMstHstSelectMstNProdDetailRow() As pLorvoVexPositionMstHstSelectMstNProdDetailRow
                ' NewRow obtains its instance from NewRowFromBuilder, so this cast succeeds for
                ' every row the table makes.
                Return CType(Me.NewRow,pLorvoVexPositionMstHstSelectMstNProdDetailRow)
            End Function
            
            ''' <summary>
            ''' The DataRowBuilder is created by the DataTable and only passed through here. User
            ''' code cannot construct one, so rows of this type can only be created through the
            ''' table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' DataTable calls this for every row it creates, whether through NewRow, Rows.Add
                ' with a value list, Load, Merge or a data adapter Fill. This is what makes every
                ' row in the table an instance of the typed class. Returning any other type would
                ' break the casts in NewpLorvoVexPositionMstHstSelectMstNProdDetailRow and
                ' OnRowChanged.
                Return New pLorvoVexPositionMstHstSelectMstNProdDetailRow(builder)
            End Function
            
            ''' <summary>
            ''' Reports the row class to DataTable, which uses it when it allocates row arrays. As a
            ''' result, arrays such as those returned by Select have the typed row as their element
            ''' type and can be cast to an array of it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' This must stay in step with NewRowFromBuilder. If it named a different class,
                ' the table would allocate arrays of that class and fail when storing its own rows
                ' in them.
                Return GetType(pLorvoVexPositionMstHstSelectMstNProdDetailRow)
            End Function
            
            ''' <summary>
            ''' DataTable calls this after a change to a row has been applied, with e.Action telling
            ''' which kind of change it was.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base call comes first, so handlers of the untyped RowChanged event run
                ' before the typed event. Removing it would silence RowChanged for every
                ' subscriber.
                MyBase.OnRowChanged(e)
                ' The event's backing delegate is Nothing while no handler is attached. This check
                ' skips building the typed event arguments when nobody is listening.
                If (Not (Me.pLorvoVexPositionMstHstSelectMstNProdDetailRowChangedEvent) Is Nothing) Then
                    ' Handlers receive the same row and action that the untyped event carried, so
                    ' they can read the changed values through the typed row's members.
                    RaiseEvent pLorvoVexPositionMstHstSelectMstNProdDetailRowChanged(Me, New pLorvoVexPositionMstHstSelectMstNProdDetailRowChangeEvent(CType(e.Row,pLorvoVexPositionMstHstSelectMstNProdDetailRow), e.Action))
                End If
            End Sub
            
        End Class
        
    End Class
    
End Namespace
