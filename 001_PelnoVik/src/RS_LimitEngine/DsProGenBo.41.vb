' Holds two table classes nested in the DsProGenBo dataset: a wide position-history table with its
' column set-up, row factory, change events and XML schema hook, and a seven-column table with its
' constructors and a column accessor. Rows are created through NewRow, which the base table routes
' to NewRowFromBuilder, so every row in the first table is of its typed row class and the event
' overrides can cast to it. Each base row event is passed on first and then raised again as a
' typed event carrying the same row and action. GetTypedTableSchema gives XML serialization a
' schema for the table and adds the dataset schema to the caller's schema set if an equal-looking
' one is not already there. Option Strict Off lets implicit narrowing conversions compile in this
' file.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Runtime.Serialization
Imports System.Xml.Serialization


Namespace RS_LimitEngine
    
	Partial Public Class DsProGenBo
		Inherits DataSet
		
		Partial Public Class pvLorvoVexPositionMstHstGetCashHoldingSelectDataTable
			Inherits TypedTableBase(Of pvLorvoVexPositionMstHstGetCashHoldingSelectRow)
			
			''' <summary>
			''' Builds the table's columns in a fixed order, so each column's ordinal is its
			''' position here: qMasterFlag is 0, HistoryDate is 1, and so on. Passing Nothing as the
			''' expression makes every column a stored column rather than a computed one, and
			''' MappingType.Element writes each value as a child element in XML. String lengths are
			''' set only after all columns have been added.
			''' </summary>
			<DebuggerNonUserCodeAttribute(),  _
			 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
			Private Sub InitClass()
				' Changing the order of these Add calls shifts the ordinals of every column after
				' the one moved, which breaks any code that reads values by index.
				Me.columnqMasterFlag = New DataColumn("qMasterFlag", GetType(Integer), Nothing, MappingType.Element)
				MyBase.Columns.Add(Me.columnqMasterFlag)
				' Date columns hold a date and time; a DBNull value stays null in the row until it
				' is read through a typed accessor.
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
				' Money amounts use Decimal. Rates, ratios and prices further down use Double, so
				' arithmetic that mixes the two needs an explicit conversion.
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
				' ExchgRate is a Double, unlike the Decimal amounts around it.
				Me.columnExchgRate = New DataColumn("ExchgRate", GetType(Double), Nothing, MappingType.Element)
				MyBase.Columns.Add(Me.columnExchgRate)
				Me.columnUnrealisedGainsStock = New DataColumn("UnrealisedGainsStock", GetType(Decimal), Nothing, MappingType.Element)
				MyBase.Columns.Add(Me.columnUnrealisedGainsStock)
				' Each amount in this block is followed by a DR and a CR string column of up to 30
				' characters, set further down in this method.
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
				' Short columns take values from -32768 to 32767; a larger value from the source
				' fails on assignment.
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
				Me.columniDelta = New DataColumn("iDelta", GetType(Short), Nothing, MappingType.Element)
				MyBase.Columns.Add(Me.columniDelta)
				Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, MappingType.Element)
				MyBase.Columns.Add(Me.columnKeyInDate)
				Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, MappingType.Element)
				MyBase.Columns.Add(Me.columnKeyInBy)
				' Names such as Expr1 to Expr6 are the real column names; they are the keys for
				' lookups by name and the element names in XML, so renaming them changes both.
				Me.columnExpr1 = New DataColumn("Expr1", GetType(String), Nothing, MappingType.Element)
				MyBase.Columns.Add(Me.columnExpr1)
				Me.columnqEqtLink = New DataColumn("qEqtLink", GetType(String), Nothing, MappingType.Element)
				MyBase.Columns.Add(Me.columnqEqtLink)
				Me.columnqBndLink = New DataColumn("qBndLink", GetType(String), Nothing, MappingType.Element)
				MyBase.Columns.Add(Me.columnqBndLink)
				Me.columnqCshLink = New DataColumn("qCshLink", GetType(String), Nothing, MappingType.Element)
				MyBase.Columns.Add(Me.columnqCshLink)
				Me.columnqDerLink = New DataColumn("qDerLink", GetType(String), Nothing, MappingType.Element)
				MyBase.Columns.Add(Me.columnqDerLink)
				Me.columnISINCode = New DataColumn("ISINCode", GetType(String), Nothing, MappingType.Element)
				MyBase.Columns.Add(Me.columnISINCode)
				Me.columnqAssetClass = New DataColumn("qAssetClass", GetType(String), Nothing, MappingType.Element)
				MyBase.Columns.Add(Me.columnqAssetClass)
				Me.columnStockName = New DataColumn("StockName", GetType(String), Nothing, MappingType.Element)
				MyBase.Columns.Add(Me.columnStockName)
				Me.columnDescription = New DataColumn("Description", GetType(String), Nothing, MappingType.Element)
				MyBase.Columns.Add(Me.columnDescription)
				Me.columnExpr2 = New DataColumn("Expr2", GetType(String), Nothing, MappingType.Element)
				MyBase.Columns.Add(Me.columnExpr2)
				Me.columnIssuedSize = New DataColumn("IssuedSize", GetType(Double), Nothing, MappingType.Element)
				MyBase.Columns.Add(Me.columnIssuedSize)
				Me.columnqIssuerCode = New DataColumn("qIssuerCode", GetType(String), Nothing, MappingType.Element)
				MyBase.Columns.Add(Me.columnqIssuerCode)
				Me.columnqKLSESector = New DataColumn("qKLSESector", GetType(Short), Nothing, MappingType.Element)
				MyBase.Columns.Add(Me.columnqKLSESector)
				Me.columnExpr3 = New DataColumn("Expr3", GetType(Short), Nothing, MappingType.Element)
				MyBase.Columns.Add(Me.columnExpr3)
				Me.columnqAssetAccType = New DataColumn("qAssetAccType", GetType(String), Nothing, MappingType.Element)
				MyBase.Columns.Add(Me.columnqAssetAccType)
				Me.columnStockCurrency = New DataColumn("StockCurrency", GetType(String), Nothing, MappingType.Element)
				MyBase.Columns.Add(Me.columnStockCurrency)
				Me.columnqCountryID = New DataColumn("qCountryID", GetType(String), Nothing, MappingType.Element)
				MyBase.Columns.Add(Me.columnqCountryID)
				Me.columnInactive = New DataColumn("Inactive", GetType(Short), Nothing, MappingType.Element)
				MyBase.Columns.Add(Me.columnInactive)
				Me.columnStockCycle = New DataColumn("StockCycle", GetType(Integer), Nothing, MappingType.Element)
				MyBase.Columns.Add(Me.columnStockCycle)
				Me.columnLowCostMV = New DataColumn("LowCostMV", GetType(Integer), Nothing, MappingType.Element)
				MyBase.Columns.Add(Me.columnLowCostMV)
				Me.columnListedFlag = New DataColumn("ListedFlag", GetType(Short), Nothing, MappingType.Element)
				MyBase.Columns.Add(Me.columnListedFlag)
				Me.columnIslamicFlag = New DataColumn("IslamicFlag", GetType(Short), Nothing, MappingType.Element)
				MyBase.Columns.Add(Me.columnIslamicFlag)
				Me.columnExpr4 = New DataColumn("Expr4", GetType(Date), Nothing, MappingType.Element)
				MyBase.Columns.Add(Me.columnExpr4)
				Me.columnExpr5 = New DataColumn("Expr5", GetType(String), Nothing, MappingType.Element)
				MyBase.Columns.Add(Me.columnExpr5)
				Me.columnExpr6 = New DataColumn("Expr6", GetType(String), Nothing, MappingType.Element)
				MyBase.Columns.Add(Me.columnExpr6)
				Me.columnqCPCode = New DataColumn("qCPCode", GetType(String), Nothing, MappingType.Element)
				MyBase.Columns.Add(Me.columnqCPCode)
				Me.columnqCshType = New DataColumn("qCshType", GetType(String), Nothing, MappingType.Element)
				MyBase.Columns.Add(Me.columnqCshType)
				Me.columnForeignBnk = New DataColumn("ForeignBnk", GetType(Short), Nothing, MappingType.Element)
				MyBase.Columns.Add(Me.columnForeignBnk)
				Me.columnBasis = New DataColumn("Basis", GetType(Integer), Nothing, MappingType.Element)
				MyBase.Columns.Add(Me.columnBasis)
				Me.columnCshMstAccruedValuation = New DataColumn("CshMstAccruedValuation", GetType(Integer), Nothing, MappingType.Element)
				MyBase.Columns.Add(Me.columnCshMstAccruedValuation)
				' MaxLength is set only on String columns. Assigning a longer string raises an
				' exception: qProductType allows 3 characters, so "ABCD" is rejected.
				Me.columnqMasterID.MaxLength = 100
				Me.columnqProductType.MaxLength = 3
				Me.columnqFundCode.MaxLength = 15
				Me.columnqStockCode.MaxLength = 50
				Me.columnParcelID.MaxLength = 50
				' Status holds exactly one character at most; a two-character value such as "AC"
				' fails.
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
				' StockName and Description have the largest limits in the table, 200 and 500
				' characters.
				Me.columnStockName.MaxLength = 200
				Me.columnDescription.MaxLength = 500
				Me.columnExpr2.MaxLength = 3
				Me.columnqIssuerCode.MaxLength = 20
				Me.columnqAssetAccType.MaxLength = 3
				Me.columnStockCurrency.MaxLength = 3
				' qCountryID is limited to 2 characters and StockCurrency to 3, so longer codes
				' fail on assignment.
				Me.columnqCountryID.MaxLength = 2
				Me.columnExpr5.MaxLength = 20
				Me.columnExpr6.MaxLength = 50
				Me.columnqCPCode.MaxLength = 20
				Me.columnqCshType.MaxLength = 3
			End Sub
			
			''' <summary>
			''' Returns a detached row with this table's columns and default values; it becomes part
			''' of the table only after it is passed to Rows.Add.
			''' </summary>
			<DebuggerNonUserCodeAttribute(),  _
			 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
			Public Function NewpvLorvoVexPositionMstHstGetCashHoldingSelectRow() As pvLorvoVexPositionMstHstGetCashHoldingSelectRow
				' The cast holds because NewRow builds the row through NewRowFromBuilder below.
				Return CType(Me.NewRow,pvLorvoVexPositionMstHstGetCashHoldingSelectRow)
			End Function
			
			<DebuggerNonUserCodeAttribute(),  _
			 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
			Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
				' The base table calls this for every new row, including rows created during fills
				' and merges, so all rows of this table are of the typed class.
				Return New pvLorvoVexPositionMstHstGetCashHoldingSelectRow(builder)
			End Function
			
			<DebuggerNonUserCodeAttribute(),  _
			 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
			Protected Overrides Function GetRowType() As System.Type
				' The base table uses this type when it builds arrays of rows, so those arrays
				' hold the typed row class.
				Return GetType(pvLorvoVexPositionMstHstGetCashHoldingSelectRow)
			End Function
			
			<DebuggerNonUserCodeAttribute(),  _
			 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
			Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
				' The base call comes first, so handlers on the untyped RowChanged event run
				' before the typed event is raised.
				MyBase.OnRowChanged(e)
				' Wraps the row, cast to the typed class, together with the change action reported
				' by the base event.
				RaiseEvent pvLorvoVexPositionMstHstGetCashHoldingSelectRowChanged(Me, New pvLorvoVexPositionMstHstGetCashHoldingSelectRowChangeEvent(CType(e.Row,pvLorvoVexPositionMstHstGetCashHoldingSelectRow), e.Action))
			End Sub
			
			<DebuggerNonUserCodeAttribute(),  _
			 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
			Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
				' Raised before the change is committed; the base call runs before the typed
				' handlers, as in the other overrides.
				MyBase.OnRowChanging(e)
				RaiseEvent pvLorvoVexPositionMstHstGetCashHoldingSelectRowChanging(Me, New pvLorvoVexPositionMstHstGetCashHoldingSelectRowChangeEvent(CType(e.Row,pvLorvoVexPositionMstHstGetCashHoldingSelectRow), e.Action))
			End Sub
			
			<DebuggerNonUserCodeAttribute(),  _
			 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
			Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
				' After deletion the row's current values can no longer be read, so typed handlers
				' should read only the original version or the row state.
				MyBase.OnRowDeleted(e)
				RaiseEvent pvLorvoVexPositionMstHstGetCashHoldingSelectRowDeleted(Me, New pvLorvoVexPositionMstHstGetCashHoldingSelectRowChangeEvent(CType(e.Row,pvLorvoVexPositionMstHstGetCashHoldingSelectRow), e.Action))
			End Sub
			
			<DebuggerNonUserCodeAttribute(),  _
			 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
			Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
				' Raised before the row is marked deleted, while its current values can still be
				' read.
				MyBase.OnRowDeleting(e)
				RaiseEvent pvLorvoVexPositionMstHstGetCashHoldingSelectRowDeleting(Me, New pvLorvoVexPositionMstHstGetCashHoldingSelectRowChangeEvent(CType(e.Row,pvLorvoVexPositionMstHstGetCashHoldingSelectRow), e.Action))
			End Sub
			
			<DebuggerNonUserCodeAttribute(),  _
			 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
			Public Sub RemovepvLorvoVexPositionMstHstGetCashHoldingSelectRow(ByVal row As pvLorvoVexPositionMstHstGetCashHoldingSelectRow)
				' Rows.Remove takes the row out of the table at once instead of marking it
				' deleted, so a later adapter update will not see it as a deletion.
				Me.Rows.Remove(row)
			End Sub
			
			''' <summary>
			''' XML serialization calls this to describe the table. It returns a complex type made
			''' of two wildcard elements and two fixed attributes, and it makes sure the dataset
			''' schema is in the caller's schema set.
			''' </summary>
			<DebuggerNonUserCodeAttribute(),  _
			 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
			Public Shared Function GetTypedTableSchema(ByVal xs As Xml.Schema.XmlSchemaSet) As Xml.Schema.XmlSchemaComplexType
				Dim type As Xml.Schema.XmlSchemaComplexType = New Xml.Schema.XmlSchemaComplexType()
				Dim sequence As Xml.Schema.XmlSchemaSequence = New Xml.Schema.XmlSchemaSequence()
				' A new dataset instance is built on every call only to read its Namespace and its
				' serializable schema.
				Dim ds As DsProGenBo = New DsProGenBo()
				' The first wildcard accepts any number of elements from the XML Schema namespace,
				' from none upward; Decimal.MaxValue stands for an unbounded count.
				Dim any1 As Xml.Schema.XmlSchemaAny = New Xml.Schema.XmlSchemaAny()
				any1.Namespace = "http://www.w3.org/2001/XMLSchema"
				any1.MinOccurs = New Decimal(0)
				any1.MaxOccurs = Decimal.MaxValue
				any1.ProcessContents = Xml.Schema.XmlSchemaContentProcessing.Lax
				sequence.Items.Add(any1)
				' The second wildcard requires at least one element from the DiffGram namespace;
				' MaxOccurs is left at its default of 1.
				Dim any2 As Xml.Schema.XmlSchemaAny = New Xml.Schema.XmlSchemaAny()
				any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
				any2.MinOccurs = New Decimal(1)
				any2.ProcessContents = Xml.Schema.XmlSchemaContentProcessing.Lax
				sequence.Items.Add(any2)
				Dim attribute1 As Xml.Schema.XmlSchemaAttribute = New Xml.Schema.XmlSchemaAttribute()
				' The fixed attributes record the dataset namespace and the table class name, so a
				' reader can map the XML back to this table type.
				attribute1.Name = "namespace"
				attribute1.FixedValue = ds.Namespace
				type.Attributes.Add(attribute1)
				Dim attribute2 As Xml.Schema.XmlSchemaAttribute = New Xml.Schema.XmlSchemaAttribute()
				attribute2.Name = "tableTypeName"
				attribute2.FixedValue = "pvLorvoVexPositionMstHstGetCashHoldingSelectDataTable"
				type.Attributes.Add(attribute2)
				type.Particle = sequence
				' The dataset schema is added to xs only when the set holds no schema under this
				' target namespace that passes the byte comparison below.
				Dim dsSchema As Xml.Schema.XmlSchema = ds.GetSchemaSerializable
				If xs.Contains(dsSchema.TargetNamespace) Then
					Dim s1 As IO.MemoryStream = New IO.MemoryStream()
					Dim s2 As IO.MemoryStream = New IO.MemoryStream()
					Try 
						Dim schema As Xml.Schema.XmlSchema = Nothing
						' The dataset schema is written once to s1; each candidate under the same
						' namespace is then written to s2 and compared against it.
						dsSchema.Write(s1)
						Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
						Do While schemas.MoveNext
							schema = CType(schemas.Current,Xml.Schema.XmlSchema)
							' s2 is cleared before each candidate so it holds only that
							' candidate's bytes.
							s2.SetLength(0)
							schema.Write(s2)
							' Candidates of a different byte length are skipped without any byte
							' comparison; for example, a 5-byte and a 6-byte schema never match.
							If (s1.Length = s2.Length) Then
								' Both streams are rewound because writing left each position at
								' its end.
								s1.Position = 0
								s2.Position = 0
								
								' Advances both streams together while their bytes agree; ReadByte
								' moves each position forward by one on each test.
								Do While ((s1.Position <> s1.Length)  _
											AndAlso (s1.ReadByte = s2.ReadByte))
									
								Loop
								' Reaching the end of s1 counts as a match, and the type is
								' returned without adding the schema a second time.
								If (s1.Position = s1.Length) Then
									Return type
								End If
							End If
							
						Loop
					Finally
						' The Finally block closes both streams on every exit, including the early
						' Return inside the loop.
						If (Not (s1) Is Nothing) Then
							s1.Close
						End If
						If (Not (s2) Is Nothing) Then
							s2.Close
						End If
					End Try
				End If
				' Runs when no schema under the target namespace passed the comparison, or when
				' the namespace was not in the set at all.
				xs.Add(dsSchema)
				Return type
			End Function
		End Class
		
		'''<summary>
		'''Represents the strongly named DataTable class.
		'''</summary>
		<Serializable(),  _
		 XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
		Partial Public Class pLorvoVexPositionMstHstSelectCurCorpDataTable
			Inherits TypedTableBase(Of pLorvoVexPositionMstHstSelectCurCorpRow)
			
			''' <summary>
			''' Each field holds the DataColumn object that the table's columns are bound to; the
			''' column accessor properties return these fields.
			''' </summary>
			Private columnHistoryDate As DataColumn
			
			Private columnqFundCode As DataColumn
			
			Private columnqStockCode As DataColumn
			
			Private columnUnitFaceValue As DataColumn
			
			Private columnCostSC As DataColumn
			
			Private columnCostFC As DataColumn
			
			Private columnqMasterID As DataColumn
			
			''' <summary>
			''' Creates an empty table named pLorvoVexPositionMstHstSelectCurCorp. The
			''' XmlSchemaProviderAttribute on the class makes XML serialization call its
			''' GetTypedTableSchema method for the table's schema.
			''' </summary>
			<DebuggerNonUserCodeAttribute(),  _
			 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
			Public Sub New()
				MyBase.New
				Me.TableName = "pLorvoVexPositionMstHstSelectCurCorp"
				' BeginInit and EndInit wrap InitClass so the columns are set up as one
				' initialization step, with deferred work finished at EndInit.
				Me.BeginInit
				Me.InitClass
				Me.EndInit
			End Sub
			
			''' <summary>
			''' Copies table-level settings from an existing table without copying its columns or
			''' rows. The table must belong to a DataSet, since table.DataSet is read with no null
			''' check.
			''' </summary>
			<DebuggerNonUserCodeAttribute(),  _
			 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
			Friend Sub New(ByVal table As DataTable)
				MyBase.New
				Me.TableName = table.TableName
				' CaseSensitive, Locale and Namespace are copied only where the source table
				' overrides its dataset's value, so settings it inherits stay inherited here too.
				If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
					Me.CaseSensitive = table.CaseSensitive
				End If
				' Locales are compared by their names: "en-US" against "en-US" copies nothing,
				' while "en-US" against "fr-FR" copies the table's locale.
				If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
					Me.Locale = table.Locale
				End If
				If (table.Namespace <> table.DataSet.Namespace) Then
					Me.Namespace = table.Namespace
				End If
				' Prefix and MinimumCapacity are copied whether or not they differ from the
				' dataset's values.
				Me.Prefix = table.Prefix
				Me.MinimumCapacity = table.MinimumCapacity
			End Sub
			
			''' <summary>
			''' Used when a serialized table is read back; the base constructor restores the table
			''' state, and InitVars runs instead of InitClass.
			''' </summary>
			<DebuggerNonUserCodeAttribute(),  _
			 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
			Protected Sub New(ByVal info As Runtime.Serialization.SerializationInfo, ByVal context As Runtime.Serialization.StreamingContext)
				MyBase.New(info, context)
				Me.InitVars
			End Sub
			
			<DebuggerNonUserCodeAttribute(),  _
			 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
			Public ReadOnly Property HistoryDateColumn() As DataColumn
				Get
					Return Me.columnHistoryDate
				End Get
			End Property
			
			'''<summary>
			'''Occurs when the specified DataRow is changing.
			'''</summary>
			<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
			Public Event pLorvoVexPositionMstHstSelectCurCorpRowChanging As pLorvoVexPositionMstHstSelectCurCorpRowChangeEventHandler
			
			'''<summary>
			'''Occurs when the specified DataRow has been changed.
			'''</summary>
			<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
			Public Event pLorvoVexPositionMstHstSelectCurCorpRowChanged As pLorvoVexPositionMstHstSelectCurCorpRowChangeEventHandler
			
			'''<summary>
			'''Occurs when the specified DataRow is being deleted.
			'''</summary>
			<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
			Public Event pLorvoVexPositionMstHstSelectCurCorpRowDeleting As pLorvoVexPositionMstHstSelectCurCorpRowChangeEventHandler
			
			'''<summary>
			'''Occurs when the specified DataRow has been deleted.
			'''</summary>
			<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
			Public Event pLorvoVexPositionMstHstSelectCurCorpRowDeleted As pLorvoVexPositionMstHstSelectCurCorpRowChangeEventHandler
			
		End Class
		
	End Class
	
End Namespace
