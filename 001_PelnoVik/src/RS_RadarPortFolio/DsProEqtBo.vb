' Holds part of a typed DataSet, DsProEqtBo, with two nested tables whose columns and rows are
' reached through typed members rather than string lookups. For the first table, InitClass builds
' each column with its type, length limit and null rule, while InitVars rebinds the same fields by
' name to columns that already exist, so the two lists must stay in step. Row creation, removal
' and the four row events go through typed wrappers that cast DataRow to the table's own row type.
' GetTypedTableSchema supplies an XML schema type for the table and puts the DataSet schema into a
' schema set unless a matching copy is already there. The second table sets its name and copies
' table settings in its constructors, and exposes typed column, count and index accessors.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_RadarPortFolio
    
    Partial Public Class DsProEqtBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class pvaaEqtBonusFreezeUnitTrnViewDataTable
            Inherits Global.System.Data.TypedTableBase(Of pvaaEqtBonusFreezeUnitTrnViewRow)
            
            ''' <summary>
            ''' Points each column field at the column of the same name already in the table's
            ''' Columns collection, without creating anything. This is the path for tables whose
            ''' columns were built elsewhere, such as by deserialization, so the typed properties
            ''' still work. The string names here must match the names given in InitClass exactly. A
            ''' lookup by a name that is not in the collection returns Nothing, which leaves that
            ''' field Nothing, and any later use of it fails with a NullReferenceException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Friend Sub InitVars()
                ' The order of these lines does not matter, because each field is found by name.
                ' Ordinals are fixed only by the order of Columns.Add in InitClass.
                Me.columnMsterID = MyBase.Columns("MsterID")
                Me.columnFund = MyBase.Columns("Fund")
                Me.columnStock = MyBase.Columns("Stock")
                Me.columnFreezeUnit = MyBase.Columns("FreezeUnit")
                Me.columnFreezeDate = MyBase.Columns("FreezeDate")
                Me.columnKeyinDate = MyBase.Columns("KeyinDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
                Me.columnqMasterID = MyBase.Columns("qMasterID")
                Me.columnqProductType = MyBase.Columns("qProductType")
                Me.columnPurchaseDate = MyBase.Columns("PurchaseDate")
                Me.columnMarketValueDate = MyBase.Columns("MarketValueDate")
                Me.columnMaturityDate = MyBase.Columns("MaturityDate")
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnqStockCode = MyBase.Columns("qStockCode")
                Me.columnParcelID = MyBase.Columns("ParcelID")
                Me.columnUnitFaceValue = MyBase.Columns("UnitFaceValue")
                Me.columnCostSC = MyBase.Columns("CostSC")
                Me.columnCostFC = MyBase.Columns("CostFC")
                Me.columnStatus = MyBase.Columns("Status")
                Me.columnBookValue = MyBase.Columns("BookValue")
                Me.columnBookValue1Int = MyBase.Columns("BookValue1Int")
                Me.columnMarketValueSC = MyBase.Columns("MarketValueSC")
                Me.columnMarketValueFC = MyBase.Columns("MarketValueFC")
                Me.columnRefMarketValueFC = MyBase.Columns("RefMarketValueFC")
                Me.columnLastMarketValue = MyBase.Columns("LastMarketValue")
                Me.columnUnrealisedGainsStock = MyBase.Columns("UnrealisedGainsStock")
                Me.columnDRGainsStock = MyBase.Columns("DRGainsStock")
                Me.columnCRGainsStock = MyBase.Columns("CRGainsStock")
                Me.columnUnrealisedGainsExchg = MyBase.Columns("UnrealisedGainsExchg")
                Me.columnDRGainsExchg = MyBase.Columns("DRGainsExchg")
                Me.columnCRGainsExchg = MyBase.Columns("CRGainsExchg")
                Me.columnValGains = MyBase.Columns("ValGains")
                Me.columnCheckValReturn = MyBase.Columns("CheckValReturn")
                Me.columnRatio = MyBase.Columns("Ratio")
                Me.columnPriceCurr = MyBase.Columns("PriceCurr")
                Me.columnPurchaseYTM = MyBase.Columns("PurchaseYTM")
                Me.columnValueYTM = MyBase.Columns("ValueYTM")
                Me.columnAccruedInterest = MyBase.Columns("AccruedInterest")
                Me.columnDRAccruedInt = MyBase.Columns("DRAccruedInt")
                Me.columnCRAccruedInt = MyBase.Columns("CRAccruedInt")
                Me.columnAmortAccreation = MyBase.Columns("AmortAccreation")
                Me.columnDRAmortAccre = MyBase.Columns("DRAmortAccre")
                Me.columnCRAmortAccre = MyBase.Columns("CRAmortAccre")
                Me.columnDiminution = MyBase.Columns("Diminution")
                Me.columnDRDiminution = MyBase.Columns("DRDiminution")
                Me.columnCRDiminution = MyBase.Columns("CRDiminution")
                Me.columnqBankAccNo = MyBase.Columns("qBankAccNo")
                Me.columnCloseCycle = MyBase.Columns("CloseCycle")
                Me.columnLCD = MyBase.Columns("LCD")
                Me.columnNCD = MyBase.Columns("NCD")
                Me.columnBndCalc_c = MyBase.Columns("BndCalc_c")
                Me.columnExFaceValue = MyBase.Columns("ExFaceValue")
                Me.columnExPreAcq = MyBase.Columns("ExPreAcq")
                Me.columnExPreAcqSC = MyBase.Columns("ExPreAcqSC")
                Me.columnPreAcqSC = MyBase.Columns("PreAcqSC")
                Me.columnExpr4 = MyBase.Columns("Expr4")
                Me.columnExpr5 = MyBase.Columns("Expr5")
                Me.columnTestValue = MyBase.Columns("TestValue")
                Me.columnDevCostFC = MyBase.Columns("DevCostFC")
                ' Freeze is the last field bound here. InitClass gives it no null or length rule,
                ' so unlike most columns it may hold DBNull.
                Me.columnFreeze = MyBase.Columns("Freeze")
            End Sub
            
            ''' <summary>
            ''' Builds the table's schema from nothing: it creates each column with its name and
            ''' .NET type, adds it to Columns, and then applies the null and length rules. Columns
            ''' take their ordinals in the order they are added, so MsterID is ordinal 0 and Freeze
            ''' is the last. Inserting a column mid-list shifts every later ordinal, which matters
            ''' to any code that reads by index. Each column uses MappingType.Element and a Nothing
            ''' expression, so each value is serialized as its own child element and none is
            ''' computed.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Private Sub InitClass()
                ' The first seven columns, MsterID through KeyInBy, are not given AllowDBNull =
                ' false below, so rows may leave them as DBNull. The String ones among them still
                ' get a MaxLength.
                Me.columnMsterID = New Global.System.Data.DataColumn("MsterID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMsterID)
                Me.columnFund = New Global.System.Data.DataColumn("Fund", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFund)
                Me.columnStock = New Global.System.Data.DataColumn("Stock", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStock)
                ' FreezeUnit is Decimal, which keeps base-10 digits exactly. The Double columns
                ' further down do not: 0.1 + 0.2 in Double gives 0.30000000000000004, whereas in
                ' Decimal it gives 0.3.
                Me.columnFreezeUnit = New Global.System.Data.DataColumn("FreezeUnit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFreezeUnit)
                Me.columnFreezeDate = New Global.System.Data.DataColumn("FreezeDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFreezeDate)
                Me.columnKeyinDate = New Global.System.Data.DataColumn("KeyinDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyinDate)
                Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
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
                Me.columnUnitFaceValue = New Global.System.Data.DataColumn("UnitFaceValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnitFaceValue)
                Me.columnCostSC = New Global.System.Data.DataColumn("CostSC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCostSC)
                Me.columnCostFC = New Global.System.Data.DataColumn("CostFC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCostFC)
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
                Me.columnUnrealisedGainsStock = New Global.System.Data.DataColumn("UnrealisedGainsStock", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnrealisedGainsStock)
                ' The DR and CR columns beside each amount are stored as strings, not numbers, and
                ' each is capped at 30 characters below. They sit next to the Decimal amount they
                ' are paired with by name.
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
                ' CheckValReturn, Ratio, PriceCurr, PurchaseYTM and ValueYTM are Double, as is
                ' BndCalc_c further down. Every other numeric column in this table is Decimal,
                ' apart from the Integer CloseCycle.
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
                ' CloseCycle is the only Integer column in the table.
                Me.columnCloseCycle = New Global.System.Data.DataColumn("CloseCycle", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCloseCycle)
                ' LCD and NCD are Date columns. Like the purchase, market value and maturity
                ' dates, they are made non-nullable below.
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
                ' Expr4 is a Date and Expr5 is a String limited to 20 characters. The expression
                ' argument is Nothing, so both are plain stored columns, not computed ones.
                Me.columnExpr4 = New Global.System.Data.DataColumn("Expr4", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExpr4)
                Me.columnExpr5 = New Global.System.Data.DataColumn("Expr5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExpr5)
                Me.columnTestValue = New Global.System.Data.DataColumn("TestValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTestValue)
                Me.columnDevCostFC = New Global.System.Data.DataColumn("DevCostFC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDevCostFC)
                ' Freeze is added last, so it takes the highest ordinal, and none of the rules
                ' that follow apply to it.
                Me.columnFreeze = New Global.System.Data.DataColumn("Freeze", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFreeze)
                ' MaxLength constrains String columns only. Setting a longer string on one of them
                ' throws an ArgumentException, so a 16-character Fund value fails against the
                ' limit of 15.
                Me.columnMsterID.MaxLength = 100
                Me.columnFund.MaxLength = 15
                Me.columnStock.MaxLength = 50
                Me.columnKeyInBy.MaxLength = 20
                ' From qMasterID on, each column is made non-nullable. Adding a row, or ending its
                ' edit, while one of these columns is DBNull raises a NoNullAllowedException, so
                ' code that creates rows must fill all of them first.
                Me.columnqMasterID.AllowDBNull = false
                Me.columnqMasterID.MaxLength = 100
                Me.columnqProductType.AllowDBNull = false
                ' qProductType holds at most 3 characters, so a 4-character code is rejected.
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
                Me.columnStatus.AllowDBNull = false
                ' Status accepts a single character: "A" is accepted, while "AB" is rejected by
                ' the length check.
                Me.columnStatus.MaxLength = 1
                Me.columnBookValue.AllowDBNull = false
                Me.columnBookValue1Int.AllowDBNull = false
                Me.columnMarketValueSC.AllowDBNull = false
                Me.columnMarketValueFC.AllowDBNull = false
                Me.columnRefMarketValueFC.AllowDBNull = false
                Me.columnLastMarketValue.AllowDBNull = false
                Me.columnUnrealisedGainsStock.AllowDBNull = false
                ' Each DR/CR string pair is both required and capped at 30 characters, so a value
                ' must be supplied and must be no longer than that.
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
                ' qBankAccNo is required and limited to 20 characters.
                Me.columnqBankAccNo.AllowDBNull = false
                Me.columnqBankAccNo.MaxLength = 20
                Me.columnCloseCycle.AllowDBNull = false
                Me.columnLCD.AllowDBNull = false
                Me.columnNCD.AllowDBNull = false
                Me.columnBndCalc_c.AllowDBNull = false
                Me.columnExFaceValue.AllowDBNull = false
                Me.columnExPreAcq.AllowDBNull = false
                Me.columnExPreAcqSC.AllowDBNull = false
                Me.columnPreAcqSC.AllowDBNull = false
                Me.columnExpr4.AllowDBNull = false
                Me.columnExpr5.AllowDBNull = false
                Me.columnExpr5.MaxLength = 20
                Me.columnTestValue.AllowDBNull = false
                ' DevCostFC is the last column given a rule. Nothing is set for Freeze, so it
                ' keeps the DataColumn defaults: DBNull allowed and no length limit.
                Me.columnDevCostFC.AllowDBNull = false
            End Sub
            
            ''' <summary>
            ''' Returns a new detached row shaped for this table. NewRow calls NewRowFromBuilder,
            ''' which is overridden below to build the typed row, so the cast succeeds. The row is
            ''' not part of the table until it is added, and the non-nullable columns must be filled
            ''' before that.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Function NewpvaaEqtBonusFreezeUnitTrnViewRow() As pvaaEqtBonusFreezeUnitTrnViewRow
                Return CType(Me.NewRow,pvaaEqtBonusFreezeUnitTrnViewRow)
            End Function
            
            ''' <summary>
            ''' The base DataTable calls this whenever it creates a row for this table, so rows made
            ''' through NewRow, loading or merging are all built as
            ''' pvaaEqtBonusFreezeUnitTrnViewRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New pvaaEqtBonusFreezeUnitTrnViewRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base table which row class it holds. It must name the same type that
            ''' NewRowFromBuilder creates.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(pvaaEqtBonusFreezeUnitTrnViewRow)
            End Function
            
            ''' <summary>
            ''' Lets the base class do its processing first, then raises the typed Changed event
            ''' with the same DataRowAction and the row cast to this table's row type. The cast
            ''' holds because NewRowFromBuilder builds rows of that type.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                RaiseEvent pvaaEqtBonusFreezeUnitTrnViewRowChanged(Me, New pvaaEqtBonusFreezeUnitTrnViewRowChangeEvent(CType(e.Row,pvaaEqtBonusFreezeUnitTrnViewRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Raised before the change is committed to the row, so a typed handler sees the
            ''' proposed action. The base call comes first here, as in the other three row-event
            ''' overrides.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                RaiseEvent pvaaEqtBonusFreezeUnitTrnViewRowChanging(Me, New pvaaEqtBonusFreezeUnitTrnViewRowChangeEvent(CType(e.Row,pvaaEqtBonusFreezeUnitTrnViewRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Raised after deletion, when the row's current values can no longer be read in a
            ''' handler.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                RaiseEvent pvaaEqtBonusFreezeUnitTrnViewRowDeleted(Me, New pvaaEqtBonusFreezeUnitTrnViewRowChangeEvent(CType(e.Row,pvaaEqtBonusFreezeUnitTrnViewRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Raised before deletion, while the row's values are still readable. Base processing
            ''' again runs before the typed event.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                RaiseEvent pvaaEqtBonusFreezeUnitTrnViewRowDeleting(Me, New pvaaEqtBonusFreezeUnitTrnViewRowChangeEvent(CType(e.Row,pvaaEqtBonusFreezeUnitTrnViewRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Takes the row out of Rows at once instead of marking it Deleted, so no deleted row
            ''' is left for a later data adapter update to act on. Calling Delete on the row is what
            ''' keeps a pending deletion.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Sub RemovepvaaEqtBonusFreezeUnitTrnViewRow(ByVal row As pvaaEqtBonusFreezeUnitTrnViewRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Returns an open complex type for this table. Its content allows any XML Schema
            ''' elements followed by a diffgram element, and it carries fixed namespace and
            ''' tableTypeName attributes. The method also makes sure the whole DataSet schema is
            ''' present in xs, comparing it first with any schema already held there under the same
            ''' target namespace.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A fresh DsProEqtBo is created just to read its Namespace and its serializable
                ' schema. No data from any caller's DataSet is used.
                Dim ds As DsProEqtBo = New DsProEqtBo()
                ' First particle: elements from the XML Schema namespace, occurring from zero up
                ' to Decimal.MaxValue times, which stands for unbounded. They are processed laxly,
                ' so they are validated only where a declaration for them is found.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' Second particle: at least one element from the diffgram namespace. MaxOccurs is
                ' not set, so it keeps its default of one.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' The two fixed attributes record the DataSet namespace and the table class name,
                ' which ties the content to this typed table.
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "pvaaEqtBonusFreezeUnitTrnViewDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' Before the DataSet schema is added, any schema already in xs under the same
                ' target namespace is checked, so that a matching one is not added twice.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    ' Two in-memory buffers: s1 holds this DataSet's schema, written once, and s2
                    ' is emptied and refilled for each candidate schema in turn.
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        ' Walks the schemas xs holds for that target namespace. The first one that
                        ' passes the comparison ends the method with the type and leaves xs
                        ' unchanged.
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas whose written length differs are skipped without reading any
                            ' bytes. Only equal lengths go on to the byte loop.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads one byte from each buffer while s1 still has bytes and
                                ' each pair read is equal. For two 4-byte buffers that differ at
                                ' the third byte, it reads bytes 0, 1 and 2 and stops with
                                ' s1.Position at 3, so the test below fails and the next candidate
                                ' is tried.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 counts as a match, and the type is
                                ' returned without dsSchema being added again.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both buffers on every exit, including the early
                        ' Return inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when xs holds no schema for the namespace or none of those compared
                ' passed. dsSchema is added to xs, and the same type is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
    
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class InvEventLookupDataTable
            Inherits Global.System.Data.TypedTableBase(Of InvEventLookupRow)
            
            ''' <summary>
            ''' Holds the qEventGroupID column object that qEventGroupIDColumn returns. It stays
            ''' Nothing until it is assigned during initialization.
            ''' </summary>
            Private columnqEventGroupID As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Holds the EventGrpName column object that EventGrpNameColumn returns.
            ''' </summary>
            Private columnEventGrpName As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Creates an empty table named InvEventLookup. InitClass runs between BeginInit and
            ''' EndInit, so the table's initialization-time processing is deferred until setup is
            ''' complete.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "InvEventLookup"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Builds a typed table that takes its settings from an existing table. TableName,
            ''' Prefix and MinimumCapacity are always copied, while CaseSensitive, Locale and
            ''' Namespace are copied only when they differ from the table's DataSet, so values the
            ''' DataSet supplies stay inherited. The source table must belong to a DataSet, since
            ''' table.DataSet is read without a check. This constructor adds no columns and calls
            ''' neither InitClass nor InitVars.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by culture name through ToString. Two CultureInfo objects
                ' for the same culture, such as two en-US instances, therefore count as equal, and
                ' nothing is copied.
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
            ''' Restores the table from serialization info through the base constructor, which
            ''' brings back the stored columns. It then calls InitVars, not InitClass.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Gives typed access to the qEventGroupID column, so callers need not repeat the
            ''' column name as a string.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property qEventGroupIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqEventGroupID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property EventGrpNameColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnEventGrpName
                End Get
            End Property
            
            ''' <summary>
            ''' Hidden from designers by Browsable(false). Returns the live count of Rows, which
            ''' includes rows marked Deleted but not rows already removed.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the row at a zero-based index, cast to the typed row. An index outside 0 to
            ''' Count - 1 throws an IndexOutOfRangeException, so with 3 rows, index 3 fails.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As InvEventLookupRow
                Get
                    Return CType(Me.Rows(index),InvEventLookupRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed row events for this table, each declared with the
            ''' InvEventLookupRowChangeEventHandler delegate. Handlers attached here are separate
            ''' from handlers on the untyped DataTable events.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event InvEventLookupRowChanging As InvEventLookupRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event InvEventLookupRowChanged As InvEventLookupRowChangeEventHandler
            
            ''' <summary>
            ''' The Deleting and Deleted events pair with the Changing and Changed events above,
            ''' covering both sides of a delete.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event InvEventLookupRowDeleting As InvEventLookupRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event InvEventLookupRowDeleted As InvEventLookupRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
