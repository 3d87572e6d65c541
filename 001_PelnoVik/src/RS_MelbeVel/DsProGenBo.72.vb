' Defines strongly typed ADO.NET tables nested inside the DsProGenBo DataSet. The first table
' builds its column schema in InitClass, makes and removes typed rows, and re-raises the base row
' events as typed events. It also publishes an XML schema for serialization. The second table
' declares its column fields, its constructors and its typed row events. Its parameterless
' constructor sets TableName and then calls InitClass between BeginInit and EndInit, while its
' serialization constructor leaves the columns to the base class and then calls InitVars.
' GetTypedTableSchema adds the DataSet's schema to the supplied set only when no byte-identical
' copy is already there.
Imports System
Imports System.Data
Imports System.Runtime.Serialization


Namespace RS_MelbeVel
Partial Public Class DsProGenBo
    Inherits DataSet
    
    Partial Public Class spGetMissOutMaturedCshHoldingToGenerateMaturityDataTable
        Inherits TypedTableBase(Of spGetMissOutMaturedCshHoldingToGenerateMaturityRow)
        
        ''' <summary>
        ''' Builds the table's schema by creating each DataColumn and adding it to Columns straight
        ''' away, so a column's ordinal matches its position in this list. Inserting, removing or
        ''' moving a line shifts the index of every later column for any code that reads by ordinal.
        ''' Each column passes Nothing as its expression, so it stores values instead of computing
        ''' them. Each column uses MappingType.Element, so it is written as a child element when the
        ''' table is serialized to XML.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' Column names must be unique within the table, and DataColumnCollection.Add throws
            ' DuplicateNameException for a repeated name, so a new column needs a name not already
            ' used here.
            Me.columnqMasterFlag = New DataColumn("qMasterFlag", GetType(Integer), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnqMasterFlag)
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
            ' Monetary and quantity columns such as this one use Decimal, which keeps exact
            ' decimal digits. Rate, yield and price columns further down use Double instead.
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
            ' ExchgRate is a Double. In Visual Basic, an expression that combines it with one of
            ' the Decimal amount columns is evaluated as Double, so the result is binary floating
            ' point and can lose exact cents unless it is converted back to Decimal.
            Me.columnExchgRate = New DataColumn("ExchgRate", GetType(Double), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnExchgRate)
            Me.columnUnrealisedGainsStock = New DataColumn("UnrealisedGainsStock", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnUnrealisedGainsStock)
            ' Text columns such as this one are capped later by the MaxLength settings; until
            ' those lines run, a DataColumn's MaxLength is -1, meaning unlimited.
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
            ' Short columns hold 16-bit values, so assigning anything outside -32768 to 32767, for
            ' example 40000, fails on conversion instead of being stored.
            Me.columnqIntSector = New DataColumn("qIntSector", GetType(Short), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnqIntSector)
            Me.columnqRank = New DataColumn("qRank", GetType(Double), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnqRank)
            Me.columnBoard = New DataColumn("Board", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnBoard)
            Me.columnCloseCycle = New DataColumn("CloseCycle", GetType(Integer), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnCloseCycle)
            ' LCD and NCD are stored as Date values; a row leaves them DBNull until they are
            ' assigned.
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
            ' Expr1, Expr2 and Expr3 are ordinary stored columns despite their names, since each
            ' one passes Nothing as its expression like every other column here.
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
            ' LowCostMV is an Integer column, unlike the Decimal value columns around it, so it
            ' accepts only whole numbers.
            Me.columnLowCostMV = New DataColumn("LowCostMV", GetType(Integer), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnLowCostMV)
            Me.columnListedFlag = New DataColumn("ListedFlag", GetType(Short), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnListedFlag)
            Me.columnIslamicFlag = New DataColumn("IslamicFlag", GetType(Short), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnIslamicFlag)
            Me.columnSecKeyInDate = New DataColumn("SecKeyInDate", GetType(Date), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnSecKeyInDate)
            Me.columnSecKeyInBy = New DataColumn("SecKeyInBy", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnSecKeyInBy)
            Me.columnqCshLink1 = New DataColumn("qCshLink1", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnqCshLink1)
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
            ' MaxLength limits the length of String column values. Assigning a longer string to a
            ' row fails with an ArgumentException, so the value must be trimmed first. For
            ' example, Status below allows one character, so setting it to "AB" is rejected.
            Me.columnqMasterID.MaxLength = 100
            Me.columnqProductType.MaxLength = 3
            Me.columnqFundCode.MaxLength = 15
            Me.columnqStockCode.MaxLength = 50
            Me.columnParcelID.MaxLength = 50
            ' Status accepts at most one character.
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
            ' Board and qCountryID allow two characters, and qProductType, Expr2, qAssetAccType,
            ' StockCurrency and qCshType allow three; these are the tightest limits in the table.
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
            ' StockName allows up to 200 characters and Description allows up to 500, the widest
            ' text columns here.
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
        ''' Calls the base NewRow, which returns a detached row that is not yet in Rows; the caller
        ''' must still add it to Rows for it to belong to the table. The cast succeeds because
        ''' NewRowFromBuilder below builds every row as the typed row class.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewspGetMissOutMaturedCshHoldingToGenerateMaturityRow() As spGetMissOutMaturedCshHoldingToGenerateMaturityRow
            Return CType(Me.NewRow,spGetMissOutMaturedCshHoldingToGenerateMaturityRow)
        End Function
        
        ''' <summary>
        ''' The base DataTable calls this whenever it creates a row, including through NewRow and
        ''' when loading data. Returning the typed row here is what makes the CType casts in this
        ''' class valid.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New spGetMissOutMaturedCshHoldingToGenerateMaturityRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base DataTable which row class this table holds, so the base can use that type
        ''' when it makes row arrays.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(spGetMissOutMaturedCshHoldingToGenerateMaturityRow)
        End Function
        
        ''' <summary>
        ''' Calls the base handler first, so ordinary RowChanged listeners run before the typed
        ''' event fires. It then raises the typed event with the row cast to its typed class and the
        ''' same DataRowAction, such as Add, Change or Commit.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent spGetMissOutMaturedCshHoldingToGenerateMaturityRowChanged(Me, New spGetMissOutMaturedCshHoldingToGenerateMaturityRowChangeEvent(CType(e.Row,spGetMissOutMaturedCshHoldingToGenerateMaturityRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Raised before a change is applied. An exception thrown by a handler of this typed event
        ''' passes out of the base change call, so the pending edit does not go through.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent spGetMissOutMaturedCshHoldingToGenerateMaturityRowChanging(Me, New spGetMissOutMaturedCshHoldingToGenerateMaturityRowChangeEvent(CType(e.Row,spGetMissOutMaturedCshHoldingToGenerateMaturityRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Fires after a row has been marked deleted. The row is still in Rows at this point with
        ''' RowState Deleted, so most of its current values can no longer be read.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent spGetMissOutMaturedCshHoldingToGenerateMaturityRowDeleted(Me, New spGetMissOutMaturedCshHoldingToGenerateMaturityRowChangeEvent(CType(e.Row,spGetMissOutMaturedCshHoldingToGenerateMaturityRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Fires before deletion, while the row's values are still readable. A handler that throws
        ''' here stops the delete.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent spGetMissOutMaturedCshHoldingToGenerateMaturityRowDeleting(Me, New spGetMissOutMaturedCshHoldingToGenerateMaturityRowChangeEvent(CType(e.Row,spGetMissOutMaturedCshHoldingToGenerateMaturityRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the collection entirely rather than marking it Deleted.
        ''' Because of that, a later data adapter update will not see the row as a deletion to send
        ''' to the database.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovespGetMissOutMaturedCshHoldingToGenerateMaturityRow(ByVal row As spGetMissOutMaturedCshHoldingToGenerateMaturityRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Acts as an XML schema provider for the table type. It builds a complex type whose
        ''' sequence allows any number of XML Schema elements, followed by at least one diffgram
        ''' element, matching the shape of a serialized DataSet table. It also places the owning
        ''' DataSet's schema into xs so the type can be resolved.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            ' A fresh DsProGenBo is created here only so the method can read its Namespace and its
            ' serializable schema.
            Dim ds As DsProGenBo = New DsProGenBo()
            ' The first wildcard accepts any number of elements from the XML Schema namespace,
            ' from zero up to Decimal.MaxValue, which stands for unbounded. Lax processing means
            ' each element is validated only when a schema for it is known.
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The second wildcard targets the diffgram namespace with MinOccurs set to 1, so at
            ' least one diffgram element must follow the schema elements.
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' The fixed namespace and tableTypeName attributes let a schema consumer match this
            ' type back to the DataSet namespace and to this table class.
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "spGetMissOutMaturedCshHoldingToGenerateMaturityDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' When xs already holds schemas for the DataSet's target namespace, each one is
            ' serialized and compared byte for byte with this DataSet's schema. If an identical
            ' copy is found, the type is returned without adding the schema again, so repeated
            ' calls for tables of the same DataSet add it only once.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        ' s2 is cleared before each candidate schema is written, so the comparison
                        ' never sees bytes left over from the previous candidate.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Schemas whose serialized lengths differ cannot be identical, so the byte
                        ' loop runs only when the lengths match.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' The loop advances both streams together while the bytes match. It
                            ' stops either at the end of s1 or at the first mismatch.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means every byte matched, so the stored
                            ' schema is identical. For example, if both schemas are 500 bytes with
                            ' no mismatch, s1.Position ends at 500 and the method returns.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both memory streams on every exit from the Try: the
                    ' early return, falling out of the loop, or an exception while writing a
                    ' schema.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when xs has no schema for the target namespace, or when none of the stored
            ' ones matched byte for byte, so this DataSet's schema is added to the set.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class sp_GetBloombergIntegrationPositionDataTable
        Inherits TypedTableBase(Of sp_GetBloombergIntegrationPositionRow)
        
        ''' <summary>
        ''' Keeps a direct reference to the Portfolio_Name column so it can be used without looking
        ''' the column up by name. The serialization constructor calls InitVars after the base class
        ''' restores the columns.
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
        ''' Portfolio_Name_2 is a separate column from Portfolio_Name, with its own field.
        ''' </summary>
        Private columnPortfolio_Name_2 As DataColumn
        
        ''' <summary>
        ''' Sets TableName before building the columns. BeginInit and EndInit bracket InitClass so
        ''' the table's initialization work is deferred until every column has been added.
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
        ''' Copies CaseSensitive, Locale and Namespace only when they differ from the source table's
        ''' DataSet, so matching settings stay inherited. This requires table.DataSet to be set,
        ''' because each comparison reads from it. Locale is compared by its culture name string.
        ''' Prefix and MinimumCapacity are always copied. This constructor does not call InitClass,
        ''' so it adds no columns itself.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' The base constructor rebuilds the table, including its columns and rows, from the
        ''' serialized data. InitVars then runs against those restored columns instead of InitClass
        ''' creating new ones.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' These four events are the typed counterparts of the base RowChanging, RowChanged,
        ''' RowDeleting and RowDeleted events. Each one carries this table's typed row class, so
        ''' handlers need no casts.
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
