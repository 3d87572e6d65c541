' Defines two strongly typed DataTables nested in the DsProGenBo DataSet: a wide holding table and
' a seven-column table. The wide table builds its column schema once, creates rows of its own row
' class and passes each row change or delete notification on to typed events. Its
' GetTypedTableSchema publishes an XML schema type for the table. It adds the DataSet's own schema
' to the caller's schema set only if no byte-identical copy is already there. The smaller table
' sets its name and columns during construction, can copy table-level settings from an untyped
' DataTable, and reconnects its column fields after deserialization.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Runtime.Serialization

Namespace RS_CashService
    
    Partial Public Class DsProGenBo
        Inherits System.Data.DataSet
        
        Partial Public Class pvLorvoVexPositionMstHstGetCashHoldingSelectDataTable
            Inherits System.Data.TypedTableBase(Of pvLorvoVexPositionMstHstGetCashHoldingSelectRow)
            
            ''' <summary>
            ''' Builds the table's full column set, then limits the length of the text columns. The
            ''' order of the Columns.Add calls sets each column's ordinal, so qMasterFlag is column
            ''' 0 and CshMstAccruedValuation is the last. Code that reads columns by index depends
            ''' on this order. Each column is also stored in its own field, so the typed accessors
            ''' can reach it without a lookup by name.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Private Sub InitClass()
                ' Every column here is created with no expression (Nothing) and
                ' MappingType.Element. None is computed, and each is written as a child element,
                ' not an attribute, when the table is serialized to XML.
                Me.columnqMasterFlag = New System.Data.DataColumn("qMasterFlag", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqMasterFlag)
                ' Date columns such as HistoryDate accept only values that convert to Date. A
                ' DBNull value is allowed until a constraint says otherwise.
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
                ' Monetary and value amounts use Decimal, which keeps exact decimal digits. Ratio,
                ' rate and yield columns further down use Double. Code that moves numbers between
                ' the two groups must convert explicitly.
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
                ' ExchgRate is a Double even though the amounts it relates to are Decimal.
                ' Arithmetic that mixes ExchgRate with a Decimal column needs a conversion, and
                ' the result carries binary floating-point rounding.
                Me.columnExchgRate = New System.Data.DataColumn("ExchgRate", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExchgRate)
                Me.columnUnrealisedGainsStock = New System.Data.DataColumn("UnrealisedGainsStock", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnrealisedGainsStock)
                ' The DR and CR string columns come in pairs with the value column before them.
                ' Each pair later gets the same MaxLength of 30.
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
                ' qIntSector and the other Short columns hold 16-bit integers. Assigning a value
                ' outside -32768 to 32767 fails on conversion, not by being silently cut short.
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
                Me.columnvaHedgeTagKey = New System.Data.DataColumn("vaHedgeTagKey", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnvaHedgeTagKey)
                Me.columniMultiEvtFlag = New System.Data.DataColumn("iMultiEvtFlag", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columniMultiEvtFlag)
                Me.columnfPriceMultiple = New System.Data.DataColumn("fPriceMultiple", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnfPriceMultiple)
                Me.columnfRefPrice = New System.Data.DataColumn("fRefPrice", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnfRefPrice)
                Me.columniDelta = New System.Data.DataColumn("iDelta", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columniDelta)
                Me.columnKeyInDate = New System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New System.Data.DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' The Expr1 to Expr6 columns do not share a type: Expr1, Expr2, Expr5 and Expr6
                ' are String, Expr3 is Short and Expr4 is Date. Check each one's type before
                ' assigning to it.
                Me.columnExpr1 = New System.Data.DataColumn("Expr1", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExpr1)
                Me.columnqEqtLink = New System.Data.DataColumn("qEqtLink", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqEqtLink)
                Me.columnqBndLink = New System.Data.DataColumn("qBndLink", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqBndLink)
                Me.columnqCshLink = New System.Data.DataColumn("qCshLink", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCshLink)
                Me.columnqDerLink = New System.Data.DataColumn("qDerLink", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqDerLink)
                Me.columnISINCode = New System.Data.DataColumn("ISINCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnISINCode)
                Me.columnqAssetClass = New System.Data.DataColumn("qAssetClass", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqAssetClass)
                Me.columnStockName = New System.Data.DataColumn("StockName", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStockName)
                Me.columnDescription = New System.Data.DataColumn("Description", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDescription)
                Me.columnExpr2 = New System.Data.DataColumn("Expr2", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExpr2)
                Me.columnIssuedSize = New System.Data.DataColumn("IssuedSize", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnIssuedSize)
                Me.columnqIssuerCode = New System.Data.DataColumn("qIssuerCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqIssuerCode)
                Me.columnqKLSESector = New System.Data.DataColumn("qKLSESector", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqKLSESector)
                ' Expr3 is Short, so it gets no MaxLength below. Only String columns are limited
                ' there.
                Me.columnExpr3 = New System.Data.DataColumn("Expr3", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExpr3)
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
                ' Expr4 is a Date column, unlike the other Expr columns near it.
                Me.columnExpr4 = New System.Data.DataColumn("Expr4", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExpr4)
                Me.columnExpr5 = New System.Data.DataColumn("Expr5", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExpr5)
                Me.columnExpr6 = New System.Data.DataColumn("Expr6", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExpr6)
                Me.columnqCPCode = New System.Data.DataColumn("qCPCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCPCode)
                Me.columnqCshType = New System.Data.DataColumn("qCshType", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCshType)
                Me.columnForeignBnk = New System.Data.DataColumn("ForeignBnk", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnForeignBnk)
                ' Basis and CshMstAccruedValuation are Integer columns, so they get no length
                ' limit below.
                Me.columnBasis = New System.Data.DataColumn("Basis", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBasis)
                Me.columnCshMstAccruedValuation = New System.Data.DataColumn("CshMstAccruedValuation", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCshMstAccruedValuation)
                ' MaxLength is set only on String columns. Numeric and date columns keep the
                ' default of -1, which means no limit. Setting a longer string on a limited column
                ' throws ArgumentException at assignment time, so values should be trimmed or
                ' checked before they go in. For example, qMasterID takes up to 100 characters and
                ' a 101-character value is rejected.
                Me.columnqMasterID.MaxLength = 100
                Me.columnqProductType.MaxLength = 3
                Me.columnqFundCode.MaxLength = 15
                Me.columnqStockCode.MaxLength = 50
                Me.columnParcelID.MaxLength = 50
                ' Status holds at most one character, so a value such as "A" fits and "AB" throws.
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
                ' Board and qCountryID allow only two characters. StockCurrency, qProductType,
                ' qAssetAccType, qCshType and Expr2 allow three.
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
                ' StockName (200) and Description (500) have the largest limits in the table.
                ' Free-text values longer than these must be shortened before assignment.
                Me.columnStockName.MaxLength = 200
                Me.columnDescription.MaxLength = 500
                Me.columnExpr2.MaxLength = 3
                Me.columnqIssuerCode.MaxLength = 20
                Me.columnqAssetAccType.MaxLength = 3
                Me.columnStockCurrency.MaxLength = 3
                Me.columnqCountryID.MaxLength = 2
                Me.columnExpr5.MaxLength = 20
                Me.columnExpr6.MaxLength = 50
                Me.columnqCPCode.MaxLength = 20
                Me.columnqCshType.MaxLength = 3
            End Sub
            
            ''' <summary>
            ''' Returns a new detached row with this table's schema. Each column starts at its
            ''' default, DBNull here, since none sets a DefaultValue. The row belongs to no Rows
            ''' collection until it is added. The CType cast works because NewRow goes through
            ''' NewRowFromBuilder below, which always builds this table's row class.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Function NewpvLorvoVexPositionMstHstGetCashHoldingSelectRow() As pvLorvoVexPositionMstHstGetCashHoldingSelectRow
                Return CType(Me.NewRow,pvLorvoVexPositionMstHstGetCashHoldingSelectRow)
            End Function
            
            ''' <summary>
            ''' The base DataTable calls this whenever it needs a row object, for NewRow and for
            ''' rows loaded by Fill or ReadXml. Every row in the table is therefore the typed row
            ''' class, and the casts in this class rely on that.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
                Return New pvLorvoVexPositionMstHstGetCashHoldingSelectRow(builder)
            End Function
            
            ''' <summary>
            ''' Reports the typed row class to the base table, which uses it where it needs the row
            ''' type rather than a single row, such as when building row arrays.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(pvLorvoVexPositionMstHstGetCashHoldingSelectRow)
            End Function
            
            ''' <summary>
            ''' The base handler runs first, so base listeners see the change before the typed event
            ''' fires. The typed event is raised only when its Visual Basic backing field (the event
            ''' name plus "Event") has a handler. With no subscribers, the wrapper argument is never
            ''' created. e.Action tells whether the change was an add, a change, a commit or a
            ''' rollback.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.pvLorvoVexPositionMstHstGetCashHoldingSelectRowChangedEvent) Is Nothing) Then
                    RaiseEvent pvLorvoVexPositionMstHstGetCashHoldingSelectRowChanged(Me, New pvLorvoVexPositionMstHstGetCashHoldingSelectRowChangeEvent(CType(e.Row,pvLorvoVexPositionMstHstGetCashHoldingSelectRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs before a change is applied. An exception thrown by a typed handler comes out of
            ''' the operation that caused the change, so a handler can block an edit that is not
            ''' allowed.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.pvLorvoVexPositionMstHstGetCashHoldingSelectRowChangingEvent) Is Nothing) Then
                    RaiseEvent pvLorvoVexPositionMstHstGetCashHoldingSelectRowChanging(Me, New pvLorvoVexPositionMstHstGetCashHoldingSelectRowChangeEvent(CType(e.Row,pvLorvoVexPositionMstHstGetCashHoldingSelectRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs after a row has been marked deleted. Reading most field values of such a row
            ''' throws unless the Original version is requested.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.pvLorvoVexPositionMstHstGetCashHoldingSelectRowDeletedEvent) Is Nothing) Then
                    RaiseEvent pvLorvoVexPositionMstHstGetCashHoldingSelectRowDeleted(Me, New pvLorvoVexPositionMstHstGetCashHoldingSelectRowChangeEvent(CType(e.Row,pvLorvoVexPositionMstHstGetCashHoldingSelectRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs before a delete is applied, with the same forwarding rule as the other row
            ''' events: base handler first, then the typed event only if a handler exists.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.pvLorvoVexPositionMstHstGetCashHoldingSelectRowDeletingEvent) Is Nothing) Then
                    RaiseEvent pvLorvoVexPositionMstHstGetCashHoldingSelectRowDeleting(Me, New pvLorvoVexPositionMstHstGetCashHoldingSelectRowChangeEvent(CType(e.Row,pvLorvoVexPositionMstHstGetCashHoldingSelectRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the table at once. Unlike row.Delete, it leaves no
            ''' deleted row behind, so a later data adapter update will not issue a delete for it.
            ''' Use Delete when the change must reach the database.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Sub RemovepvLorvoVexPositionMstHstGetCashHoldingSelectRow(ByVal row As pvLorvoVexPositionMstHstGetCashHoldingSelectRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Builds the XML schema type that describes this table for XML serialization. The type
            ''' is a sequence of any elements plus two fixed attributes. The DataSet schema that
            ''' defines the columns is added to the caller's schema set xs, unless an identical copy
            ''' is already there. The same XmlSchemaComplexType is returned on both paths.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence
                ' A throwaway DsProGenBo is created only to read its Namespace and its
                ' serializable schema. It is not returned or kept.
                Dim ds As DsProGenBo = New DsProGenBo
                ' The first wildcard allows zero or more elements from the XML Schema namespace,
                ' with lax validation. This is where an inline schema can appear before the data.
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard requires a diffgram element. MinOccurs is 1 and MaxOccurs is
                ' left at its default of 1, so exactly one diffgram is expected. Lax processing
                ' validates its content only when a matching schema is known.
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' The fixed "namespace" and "tableTypeName" attributes tell a reader which DataSet
                ' namespace and which table class the XML belongs to. Both values are fixed, so a
                ' document carrying other values fails validation.
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "pvLorvoVexPositionMstHstGetCashHoldingSelectDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' Getting the schema through GetSchemaSerializable keeps the same form that the
                ' DataSet writes when serialized, so the byte comparison below is against what a
                ' peer would produce.
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' If the schema set already holds schemas for this target namespace, each one is
                ' checked against dsSchema. On an exact byte match the method returns without
                ' adding anything, so the same schema is not registered twice when several typed
                ' tables from the same DataSet ask for it.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' s1 is written once and holds dsSchema's bytes for every comparison. Only
                        ' s2 is rewritten for each candidate.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' SetLength(0) empties s2 before each candidate is written. Otherwise
                            ' bytes left over from a longer earlier schema would remain and spoil
                            ' the comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Comparing lengths first skips the byte loop for schemas that cannot
                            ' match. Both positions are reset to 0 because writing left them at
                            ' the end of each stream.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads both streams in step and stops at the first differing byte
                                ' or at the end of s1. Example: two 120-byte streams that differ
                                ' at byte 40 stop with s1.Position at 40 (ReadByte has already
                                ' moved past the mismatched byte). That is not 120, so the
                                ' candidate is rejected. Identical streams run until s1.Position
                                ' reaches 120.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched, so the existing
                                ' schema is kept and the type is returned at once. The Finally
                                ' block still closes both streams.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both memory streams on every exit: the early
                        ' Return, running out of candidates, or an exception while writing a
                        ' schema.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace was absent or no existing schema matched byte for
                ' byte. dsSchema is then added so the returned type's content can be resolved
                ' against it.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class pLorvoVexPositionMstHstSelectCurCorpDataTable
            Inherits System.Data.TypedTableBase(Of pLorvoVexPositionMstHstSelectCurCorpRow)
            
            ''' <summary>
            ''' Each field holds the DataColumn object for one column, so the typed properties
            ''' return it without a name lookup. The fields are only as good as the columns they
            ''' point to and must be set again whenever the table's columns are rebuilt.
            ''' </summary>
            Private columnHistoryDate As System.Data.DataColumn
            
            Private columnqFundCode As System.Data.DataColumn
            
            Private columnqStockCode As System.Data.DataColumn
            
            Private columnUnitFaceValue As System.Data.DataColumn
            
            Private columnCostSC As System.Data.DataColumn
            
            Private columnCostFC As System.Data.DataColumn
            
            Private columnqMasterID As System.Data.DataColumn
            
            ''' <summary>
            ''' The public constructor names the table, then brackets InitClass with BeginInit and
            ''' EndInit. Columns are created while the table is in initialization mode, and any
            ''' deferred setup is applied once when EndInit runs.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "pLorvoVexPositionMstHstSelectCurCorp"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from an existing untyped table. CaseSensitive, Locale
            ''' and Namespace are copied only when the source table's value differs from its
            ''' DataSet's. Values the source simply inherited from its DataSet are therefore left to
            ''' be inherited here too. table.DataSet must not be Nothing, because each of these
            ''' checks reads a property from it. Prefix and MinimumCapacity are always copied.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Friend Sub New(ByVal table As System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string names, not by reference, so two CultureInfo
                ' objects for the same culture count as equal and nothing is copied.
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
            ''' The serialization constructor lets the base class restore the table's columns and
            ''' rows from info first. It then calls InitVars, so the column fields are bound to the
            ''' restored columns and not left as Nothing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Returns the HistoryDate column object, for use in expressions, sorting or binding.
            ''' The value is whatever columnHistoryDate currently points to, so it is Nothing if the
            ''' column fields have not been set.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property HistoryDateColumn() As System.Data.DataColumn
                Get
                    Return Me.columnHistoryDate
                End Get
            End Property
            
            ''' <summary>
            ''' Typed event raised before a row of this table changes. Its handler signature carries
            ''' the typed row class, so subscribers do not need to cast from DataRow.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event pLorvoVexPositionMstHstSelectCurCorpRowChanging As pLorvoVexPositionMstHstSelectCurCorpRowChangeEventHandler
            
            ''' <summary>
            ''' Typed event raised after a row change has been applied, such as an add, a field edit
            ''' or AcceptChanges.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event pLorvoVexPositionMstHstSelectCurCorpRowChanged As pLorvoVexPositionMstHstSelectCurCorpRowChangeEventHandler
            
            ''' <summary>
            ''' Typed event raised before a row is deleted. A handler that throws stops the delete
            ''' from going ahead.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event pLorvoVexPositionMstHstSelectCurCorpRowDeleting As pLorvoVexPositionMstHstSelectCurCorpRowChangeEventHandler
            
            ''' <summary>
            ''' Typed event raised after a row has been marked deleted. Current values of that row
            ''' can no longer be read, only its Original version.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event pLorvoVexPositionMstHstSelectCurCorpRowDeleted As pLorvoVexPositionMstHstSelectCurCorpRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
