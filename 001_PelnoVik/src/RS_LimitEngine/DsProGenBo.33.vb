' Defines pLorvoVexPositionMstHstSelectBndSPMatDataTable, a strongly typed DataTable nested in the
' DsProGenBo dataset, with 73 columns that mix dates, Decimal amounts, Double rates and prices,
' small integer flags and length-limited string codes. InitClass creates the columns in a fixed
' order and then makes every one of them non-nullable, and it puts a maximum length on every
' string column, so any row added must be fully populated. Rows come from NewRow through
' NewRowFromBuilder, which makes each one a pLorvoVexPositionMstHstSelectBndSPMatRow. The four
' row-event overrides let the base DataTable raise its own events first and then raise them again
' as typed events. GetTypedTableSchema describes the table for XML schema consumers and adds the
' dataset's schema to the caller's XmlSchemaSet, unless its comparison loop accepts a schema
' already registered under the same target namespace.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Namespace RS_LimitEngine
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class pLorvoVexPositionMstHstSelectBndSPMatDataTable
            Inherits Global.System.Data.TypedTableBase(Of pLorvoVexPositionMstHstSelectBndSPMatRow)
            
            ''' <summary>
            ''' InitClass works in two passes: it first creates every column and adds it to
            ''' MyBase.Columns, and then it sets the constraints. Because the columns are added one
            ''' after another, a column's ordinal is its place in this list, from qMasterFlag at 0
            ''' through FaceValue at 72. Reordering the Add calls therefore changes what each index
            ''' means to any code that reads values by position.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Each column gets a name, a CLR type, no expression (Nothing, so the value is
                ' stored rather than computed) and MappingType.Element. When the dataset is
                ' written as XML, the value therefore appears as a child element of the row rather
                ' than as an attribute.
                Me.columnqMasterFlag = New Global.System.Data.DataColumn("qMasterFlag", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqMasterFlag)
                Me.columnHistoryDate = New Global.System.Data.DataColumn("HistoryDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnHistoryDate)
                Me.columnqMasterID = New Global.System.Data.DataColumn("qMasterID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqMasterID)
                Me.columnqProductType = New Global.System.Data.DataColumn("qProductType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqProductType)
                Me.columnPurchaseDate = New Global.System.Data.DataColumn("PurchaseDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPurchaseDate)
                Me.columnMarketValueDate = New Global.System.Data.DataColumn("MarketValueDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMarketValueDate)
                Me.columnMaturityDate = New Global.System.Data.DataColumn("MaturityDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMaturityDate)
                Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnqStockCode = New Global.System.Data.DataColumn("qStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnParcelID = New Global.System.Data.DataColumn("ParcelID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnParcelID)
                ' UnitFaceValue starts a run of Decimal amount columns. Decimal keeps base-ten
                ' digits exactly, so adding 0.1 ten times gives exactly 1, unlike the Double
                ' columns further down.
                Me.columnUnitFaceValue = New Global.System.Data.DataColumn("UnitFaceValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnitFaceValue)
                Me.columnCostSC = New Global.System.Data.DataColumn("CostSC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCostSC)
                Me.columnCostFC = New Global.System.Data.DataColumn("CostFC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCostFC)
                Me.columnDevCostFC = New Global.System.Data.DataColumn("DevCostFC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDevCostFC)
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
                ' ExchgRate is a Double among Decimal amount columns. In VB a Decimal multiplied
                ' by a Double yields a Double, so the product of an amount column and this rate is
                ' a binary floating-point value unless it is converted back to Decimal.
                Me.columnExchgRate = New Global.System.Data.DataColumn("ExchgRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExchgRate)
                Me.columnUnrealisedGainsStock = New Global.System.Data.DataColumn("UnrealisedGainsStock", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnrealisedGainsStock)
                ' DRGainsStock and CRGainsStock are strings, not amounts. The same DR/CR string
                ' pairing repeats for the exchange gains, accrued interest, AmortAccreation and
                ' Diminution columns below, and the constraint pass caps all ten of these strings
                ' at 30 characters.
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
                Me.columnTIncome = New Global.System.Data.DataColumn("TIncome", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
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
                ' CheckValReturn, Ratio, PriceCurr, PurchaseYTM and ValueYTM are all Double, so
                ' they hold approximate binary fractions. A test for exact equality against a
                ' value taken from a Decimal column can fail even when both print the same.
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
                ' qIntSector is a Short, so it accepts only -32768 to 32767. A value such as 40000
                ' is rejected when it is set instead of being wrapped around.
                Me.columnqIntSector = New Global.System.Data.DataColumn("qIntSector", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqIntSector)
                Me.columnqRank = New Global.System.Data.DataColumn("qRank", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqRank)
                Me.columnBoard = New Global.System.Data.DataColumn("Board", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBoard)
                Me.columnCloseCycle = New Global.System.Data.DataColumn("CloseCycle", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCloseCycle)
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
                Me.columnvaHedgeTagKey = New Global.System.Data.DataColumn("vaHedgeTagKey", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnvaHedgeTagKey)
                ' iMultiEvtFlag is an Integer, fPriceMultiple and fRefPrice are Doubles, and
                ' iDelta is a Short with the same range limit as qIntSector.
                Me.columniMultiEvtFlag = New Global.System.Data.DataColumn("iMultiEvtFlag", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columniMultiEvtFlag)
                Me.columnfPriceMultiple = New Global.System.Data.DataColumn("fPriceMultiple", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnfPriceMultiple)
                Me.columnfRefPrice = New Global.System.Data.DataColumn("fRefPrice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnfRefPrice)
                Me.columniDelta = New Global.System.Data.DataColumn("iDelta", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columniDelta)
                Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' Expr1 is an ordinary stored string column whose expression argument is Nothing,
                ' like every other column here, and the constraint pass caps it at 50 characters.
                Me.columnExpr1 = New Global.System.Data.DataColumn("Expr1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExpr1)
                ' CouponNo, CouponDate, CouponRate and FaceValue are the last four columns, and
                ' FaceValue at ordinal 72 is the final one. Appending a column after it leaves
                ' every earlier ordinal unchanged.
                Me.columnCouponNo = New Global.System.Data.DataColumn("CouponNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCouponNo)
                Me.columnCouponDate = New Global.System.Data.DataColumn("CouponDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCouponDate)
                Me.columnCouponRate = New Global.System.Data.DataColumn("CouponRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCouponRate)
                Me.columnFaceValue = New Global.System.Data.DataColumn("FaceValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFaceValue)
                ' From here on only constraints change. Every column added above gets AllowDBNull
                ' = False, and columns without a default start at DBNull in a new row. Callers
                ' must therefore assign all 73 values before Rows.Add, or the add fails with a
                ' NoNullAllowedException while constraints are enforced.
                Me.columnqMasterFlag.AllowDBNull = false
                Me.columnHistoryDate.AllowDBNull = false
                Me.columnqMasterID.AllowDBNull = false
                ' MaxLength applies to string columns, and a longer string is rejected on
                ' assignment rather than shortened. For example, qMasterID takes a 100-character
                ' value but refuses one of 101 characters.
                Me.columnqMasterID.MaxLength = 100
                Me.columnqProductType.AllowDBNull = false
                ' qProductType allows three characters, so ABC fits and ABCD is rejected.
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
                ' Status holds at most one character. An empty string still passes both
                ' AllowDBNull and MaxLength, because only DBNull counts as a null value.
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
                Me.columnTIncome.AllowDBNull = false
                Me.columnTRealisedGain.AllowDBNull = false
                Me.columnTRealisedGainFX.AllowDBNull = false
                Me.columnTUnrealisedGainsStock.AllowDBNull = false
                Me.columnTUnrealisedGainsExchg.AllowDBNull = false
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
                ' qBankAccNo shares its 20-character limit with KeyInBy, set further down.
                Me.columnqBankAccNo.MaxLength = 20
                Me.columnqIntSector.AllowDBNull = false
                Me.columnqRank.AllowDBNull = false
                Me.columnBoard.AllowDBNull = false
                ' Board is limited to two characters.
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
                ' vaHedgeTagKey has the same 30-character cap as the ten DR/CR strings.
                Me.columnvaHedgeTagKey.MaxLength = 30
                Me.columniMultiEvtFlag.AllowDBNull = false
                Me.columnfPriceMultiple.AllowDBNull = false
                Me.columnfRefPrice.AllowDBNull = false
                Me.columniDelta.AllowDBNull = false
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 20
                Me.columnExpr1.AllowDBNull = false
                Me.columnExpr1.MaxLength = 50
                Me.columnCouponNo.AllowDBNull = false
                Me.columnCouponDate.AllowDBNull = false
                Me.columnCouponRate.AllowDBNull = false
                ' Numeric and date columns get no MaxLength, only the non-null rule, so their
                ' accepted ranges come from their CLR types alone.
                Me.columnFaceValue.AllowDBNull = false
            End Sub
            
            ''' <summary>
            ''' Returns a detached row that carries this table's schema but is not in Rows until it
            ''' is passed to Rows.Add. The non-null rules from InitClass are enforced at that add,
            ''' not when this method returns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpLorvoVexPositionMstHstSelectBndSPMatRow() As pLorvoVexPositionMstHstSelectBndSPMatRow
                ' Each call yields a separate detached row, so a row that is built and then
                ' abandoned leaves the table's contents unchanged.
                Return CType(Me.NewRow,pLorvoVexPositionMstHstSelectBndSPMatRow)
            End Function
            
            ''' <summary>
            ''' NewRow calls this, which is why every row of this table is a
            ''' pLorvoVexPositionMstHstSelectBndSPMatRow. The casts in
            ''' NewpLorvoVexPositionMstHstSelectBndSPMatRow and in the event overrides depend on it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' The builder is supplied by the base DataTable and binds the new row to this
                ' table instance, so adding the row to a different table throws.
                Return New pLorvoVexPositionMstHstSelectBndSPMatRow(builder)
            End Function
            
            ''' <summary>
            ''' Must name the same class that NewRowFromBuilder creates. The base DataTable uses
            ''' this type when it builds row arrays, for example for Select, so the elements of
            ''' those arrays can be cast to the typed row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(pLorvoVexPositionMstHstSelectBndSPMatRow)
            End Function
            
            ''' <summary>
            ''' RowChanged fires after a change has been applied. Calling MyBase first raises the
            ''' untyped RowChanged event, so its handlers run before subscribers of the typed event.
            ''' e.Action is passed through unchanged, for example Add, Change or Commit, so handlers
            ''' can tell an insert from an edit.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' A new event-args object is built for each notification, and it holds a reference
                ' to the row rather than a snapshot of its values.
                RaiseEvent pLorvoVexPositionMstHstSelectBndSPMatRowChanged(Me, New pLorvoVexPositionMstHstSelectBndSPMatRowChangeEvent(CType(e.Row,pLorvoVexPositionMstHstSelectBndSPMatRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' RowChanging fires before the change is accepted, with the untyped handlers again
            ''' running first. An exception thrown by any handler reaches the code that made the
            ''' change.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                RaiseEvent pLorvoVexPositionMstHstSelectBndSPMatRowChanging(Me, New pLorvoVexPositionMstHstSelectBndSPMatRowChangeEvent(CType(e.Row,pLorvoVexPositionMstHstSelectBndSPMatRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' When RowDeleted fires the row is already marked deleted, so reading its fields
            ''' through the default version throws DeletedRowInaccessibleException. Typed handlers
            ''' must ask for DataRowVersion.Original, which exists only for rows that were present
            ''' at the last AcceptChanges.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                RaiseEvent pLorvoVexPositionMstHstSelectBndSPMatRowDeleted(Me, New pLorvoVexPositionMstHstSelectBndSPMatRowChangeEvent(CType(e.Row,pLorvoVexPositionMstHstSelectBndSPMatRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' RowDeleting fires while the row still holds its current values, so this is the last
            ''' notification in which handlers can read them without naming a version.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                RaiseEvent pLorvoVexPositionMstHstSelectBndSPMatRowDeleting(Me, New pLorvoVexPositionMstHstSelectBndSPMatRowChangeEvent(CType(e.Row,pLorvoVexPositionMstHstSelectBndSPMatRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Rows.Remove deletes the row and accepts that deletion at once. Unlike calling Delete
            ''' on the row, it leaves no Deleted row behind for a later data adapter update to send
            ''' to the database. Passing a row that is not in this table throws.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovepLorvoVexPositionMstHstSelectBndSPMatRow(ByVal row As pLorvoVexPositionMstHstSelectBndSPMatRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Returns an XmlSchemaComplexType for this table built from two wildcard particles and
            ''' two fixed attributes, and it may also add the whole dataset schema to xs. The column
            ''' layout is not part of the returned type; it sits in the dataset schema, which
            ''' consumers find through the fixed namespace attribute.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A fresh DsProGenBo is built on every call only to read its Namespace and its
                ' serializable schema, and nothing else of it is used.
                Dim ds As DsProGenBo = New DsProGenBo()
                ' The first wildcard admits elements from the XML Schema namespace, from none
                ' (MinOccurs 0) up to unbounded (Decimal.MaxValue). Lax processing validates them
                ' only where a matching declaration is known.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard admits elements from the diffgram namespace. MinOccurs is 1
                ' and MaxOccurs keeps its default of 1, so exactly one such element is expected
                ' after the schema elements.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' The fixed namespace attribute ties the type to ds.Namespace, which lets a
                ' consumer find the dataset schema that xs receives below.
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                ' The tableTypeName value is a literal string, so it does not follow a rename of
                ' the table class.
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "pLorvoVexPositionMstHstSelectBndSPMatDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The TargetNamespace of this schema decides which schemas already in xs are
                ' candidates for the comparison.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' If xs holds no schema for that namespace, the comparison is skipped entirely and
                ' the schema is added straight away.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    ' s1 is filled with the dataset schema once, while s2 is refilled for each
                    ' candidate, so only two buffers are used however many candidates there are.
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        ' xs.Schemas with a namespace enumerates every schema registered under it,
                        ' and the candidates are tried in turn until one is accepted or the list
                        ' runs out.
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Truncating s2 discards the previous candidate's bytes. Without it,
                            ' the new candidate would be written after the old data and the length
                            ' test would compare the wrong sizes.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Lengths are compared first, so a candidate of 4,010 bytes checked
                            ' against a 4,000-byte dataset schema is passed over without reading
                            ' either stream.
                            If (s1.Length = s2.Length) Then
                                ' Both streams are rewound because the Write calls left their
                                ' positions at the end.
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Each pass reads one byte from each stream and advances both
                                ' positions. The loop stops as soon as s1's position reaches its
                                ' length or a pair of bytes read differs.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 is treated as a match, so the type is
                                ' returned and xs is left as it was. A later call against a set
                                ' that already holds the identical schema therefore adds nothing.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block also runs on the early Return above, so both streams
                        ' are closed on every path out of the Try, including an exception thrown
                        ' by Write.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when xs had no schema for the namespace or no candidate was accepted,
                ' and the dataset schema is then added to the caller's set.
                xs.Add(dsSchema)
                ' Both exits return the same complex type built above, and they differ only in
                ' whether xs gained a schema.
                Return type
            End Function
        End Class
        
    End Class
    
End Namespace
