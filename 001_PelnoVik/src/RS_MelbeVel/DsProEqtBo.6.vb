' Defines part of a typed DataSet with two nested tables: a wide view table holding one row per
' record with identifiers, dates, amounts and paired text columns, and a two-column lookup table.
' For the view table, InitClass creates every column and then applies nullability and
' string-length rules. InitVars only re-reads columns that already exist, by name, into the same
' fields, so it depends on the columns having been built first. Rows are always made through
' NewRowFromBuilder, so the typed casts in the row-event overrides hold. GetTypedTableSchema
' supplies the XML schema for serialization and adds the DataSet's own schema to the caller's set
' only when no byte-identical copy is already there.
#Disable Warning BC42016 ' Conversion from 'Decimal' to 'Integer' may cause loss of information
#Disable Warning BC42016 ' Conversion from 'Double' to 'Integer' may cause loss of information
#Disable Warning BC42016 ' Conversion from 'Double' to 'Long' may cause loss of information
Namespace RS_MelbeVel

    Partial Public Class DsProEqtBo
        Inherits Global.System.Data.DataSet

        Partial Public Class pvaaEqtBonusFreezeUnitTrnViewDataTable
            Inherits Global.System.Data.TypedTableBase(Of pvaaEqtBonusFreezeUnitTrnViewRow)

            ''' <summary>
            ''' Rebinds each typed column field to the column already in the table with the same
            ''' name. The DataColumnCollection string indexer returns Nothing for an unknown name,
            ''' so a column renamed in InitClass but not here leaves its field as Nothing, and the
            ''' property returning it yields Nothing with no error. Each lookup is by name, so the
            ''' order of these lines does not matter.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Friend Sub InitVars()
                Me.columnMsterID = MyBase.Columns("MsterID")
                Me.columnFund = MyBase.Columns("Fund")
                Me.columnStock = MyBase.Columns("Stock")
                Me.columnFreezeUnit = MyBase.Columns("FreezeUnit")
                Me.columnFreezeDate = MyBase.Columns("FreezeDate")
                Me.columnKeyinDate = MyBase.Columns("KeyinDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
                ' qMasterID and MsterID are separate columns with separate fields. The first must
                ' be non-null, while MsterID may hold DBNull, so code that reads one must not
                ' assume the other is set.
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
                ' Freeze is bound last, matching the position it is given in InitClass.
                Me.columnFreeze = MyBase.Columns("Freeze")
            End Sub

            ''' <summary>
            ''' Adds the columns in this order, which fixes their ordinals for index-based access.
            ''' Only after every column exists are the AllowDBNull and MaxLength rules set. A new
            ''' column must be added here and looked up by the same name in InitVars, or its field
            ''' stays unbound after deserialization.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Private Sub InitClass()
                ' The third argument, Nothing, means the column has no expression, so its values
                ' are stored rather than computed. MappingType.Element makes the column serialize
                ' as a child element, not an attribute, when the table is written as XML.
                Me.columnMsterID = New Global.System.Data.DataColumn("MsterID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMsterID)
                Me.columnFund = New Global.System.Data.DataColumn("Fund", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFund)
                Me.columnStock = New Global.System.Data.DataColumn("Stock", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStock)
                ' FreezeUnit is Decimal. It gets no AllowDBNull rule below, so rows may leave it
                ' as DBNull.
                Me.columnFreezeUnit = New Global.System.Data.DataColumn("FreezeUnit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFreezeUnit)
                ' FreezeDate and KeyinDate are Date columns that also stay nullable. Reading them
                ' through typed accessors while they hold DBNull is the case to guard.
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
                ' From UnitFaceValue on, the amount columns are Decimal, which keeps their values
                ' exact in base ten.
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
                ' DRGainsStock and its CR partner are String, not Decimal, although the gain
                ' amount beside them is Decimal. The same String pairing is repeated below for the
                ' exchange, accrued-interest, amortisation and diminution amounts, each pair
                ' capped at 30 characters.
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
                ' CheckValReturn through ValueYTM are Double, not Decimal, so their values are
                ' binary floating point and may not round-trip decimal fractions exactly.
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
                ' LCD and NCD are Date columns and, like the other Dates from PurchaseDate on,
                ' they must be non-null.
                Me.columnLCD = New Global.System.Data.DataColumn("LCD", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLCD)
                Me.columnNCD = New Global.System.Data.DataColumn("NCD", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNCD)
                ' BndCalc_c is a Double among Decimal neighbours, so arithmetic mixing it with
                ' them needs an explicit conversion.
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
                ' Expr4 is a Date and Expr5 a String capped at 20 characters. Both must be
                ' non-null, so they need values like any other required column.
                Me.columnExpr4 = New Global.System.Data.DataColumn("Expr4", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExpr4)
                Me.columnExpr5 = New Global.System.Data.DataColumn("Expr5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExpr5)
                Me.columnTestValue = New Global.System.Data.DataColumn("TestValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTestValue)
                Me.columnDevCostFC = New Global.System.Data.DataColumn("DevCostFC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDevCostFC)
                ' Freeze is the last column and, unlike the columns just before it, gets no
                ' AllowDBNull rule, so it may stay DBNull.
                Me.columnFreeze = New Global.System.Data.DataColumn("Freeze", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFreeze)
                ' MaxLength applies only to String columns. Assigning a longer string raises an
                ' ArgumentException rather than truncating, so a 101-character MsterID or a
                ' 16-character Fund is rejected. The columns MsterID, Fund, Stock, FreezeUnit,
                ' FreezeDate, KeyinDate, KeyInBy and Freeze get no AllowDBNull rule, so they
                ' accept DBNull.
                Me.columnMsterID.MaxLength = 100
                Me.columnFund.MaxLength = 15
                Me.columnStock.MaxLength = 50
                Me.columnKeyInBy.MaxLength = 20
                ' From here, every column given AllowDBNull = False must be filled before a new
                ' row is added. While constraints are enforced, adding a row with any of them
                ' still DBNull raises NoNullAllowedException.
                Me.columnqMasterID.AllowDBNull = False
                ' qMasterID shares the 100-character cap of MsterID, so a value that fits one fits
                ' the other.
                Me.columnqMasterID.MaxLength = 100
                Me.columnqProductType.AllowDBNull = False
                ' qProductType holds at most three characters: "ABC" is accepted and "ABCD" is
                ' rejected.
                Me.columnqProductType.MaxLength = 3
                Me.columnPurchaseDate.AllowDBNull = False
                Me.columnMarketValueDate.AllowDBNull = False
                Me.columnMaturityDate.AllowDBNull = False
                Me.columnqFundCode.AllowDBNull = False
                ' qFundCode and qStockCode use the same caps as Fund and Stock (15 and 50), so
                ' values copied between those pairs never break a length rule.
                Me.columnqFundCode.MaxLength = 15
                Me.columnqStockCode.AllowDBNull = False
                Me.columnqStockCode.MaxLength = 50
                Me.columnParcelID.AllowDBNull = False
                Me.columnParcelID.MaxLength = 50
                Me.columnUnitFaceValue.AllowDBNull = False
                Me.columnCostSC.AllowDBNull = False
                Me.columnCostFC.AllowDBNull = False
                Me.columnStatus.AllowDBNull = False
                ' Status is limited to one character, so it can only hold single-letter codes or
                ' an empty string.
                Me.columnStatus.MaxLength = 1
                Me.columnBookValue.AllowDBNull = False
                Me.columnBookValue1Int.AllowDBNull = False
                Me.columnMarketValueSC.AllowDBNull = False
                Me.columnMarketValueFC.AllowDBNull = False
                Me.columnRefMarketValueFC.AllowDBNull = False
                Me.columnLastMarketValue.AllowDBNull = False
                Me.columnUnrealisedGainsStock.AllowDBNull = False
                Me.columnDRGainsStock.AllowDBNull = False
                ' All ten DR/CR text columns are required and share the 30-character cap. A
                ' 31-character value in any of them raises an ArgumentException.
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
                ' CloseCycle is an Integer with no default, so a new row holds DBNull here until
                ' it is assigned, and it cannot be added in that state.
                Me.columnCloseCycle.AllowDBNull = False
                Me.columnLCD.AllowDBNull = False
                Me.columnNCD.AllowDBNull = False
                Me.columnBndCalc_c.AllowDBNull = False
                Me.columnExFaceValue.AllowDBNull = False
                Me.columnExPreAcq.AllowDBNull = False
                Me.columnExPreAcqSC.AllowDBNull = False
                Me.columnPreAcqSC.AllowDBNull = False
                Me.columnExpr4.AllowDBNull = False
                Me.columnExpr5.AllowDBNull = False
                ' Expr5's 20-character limit matches KeyInBy's.
                Me.columnExpr5.MaxLength = 20
                Me.columnTestValue.AllowDBNull = False
                ' DevCostFC is the last column made non-nullable. Freeze, added after it, keeps
                ' the default AllowDBNull of True.
                Me.columnDevCostFC.AllowDBNull = False
            End Sub

            ''' <summary>
            ''' Returns a detached row built from this table's schema. The cast cannot fail because
            ''' NewRow goes through NewRowFromBuilder below. The row is not in Rows until it is
            ''' added, and until then its required columns still hold DBNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Function NewpvaaEqtBonusFreezeUnitTrnViewRow() As pvaaEqtBonusFreezeUnitTrnViewRow
                Return CType(Me.NewRow, pvaaEqtBonusFreezeUnitTrnViewRow)
            End Function

            ''' <summary>
            ''' The base table calls this whenever it needs a row object, including NewRow and
            ''' loading, so every row in this table is the typed row class. The event overrides
            ''' below rely on this for their casts.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New pvaaEqtBonusFreezeUnitTrnViewRow(builder)
            End Function

            ''' <summary>
            ''' Reports the typed row class to the base table, which uses it when it needs arrays of
            ''' rows of this table's type.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(pvaaEqtBonusFreezeUnitTrnViewRow)
            End Function

            ''' <summary>
            ''' Lets the base raise the standard RowChanged event first, then raises the typed event
            ''' with the same row and action. Plain DataTable handlers therefore always run before
            ''' typed handlers.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                RaiseEvent pvaaEqtBonusFreezeUnitTrnViewRowChanged(Me, New pvaaEqtBonusFreezeUnitTrnViewRowChangeEvent(CType(e.Row, pvaaEqtBonusFreezeUnitTrnViewRow), e.Action))
            End Sub

            ''' <summary>
            ''' Runs before the change is applied. An exception thrown by any RowChanging handler,
            ''' typed or not, stops the change.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                RaiseEvent pvaaEqtBonusFreezeUnitTrnViewRowChanging(Me, New pvaaEqtBonusFreezeUnitTrnViewRowChangeEvent(CType(e.Row, pvaaEqtBonusFreezeUnitTrnViewRow), e.Action))
            End Sub

            ''' <summary>
            ''' Fires after a row is marked deleted. Its current values can no longer be read
            ''' normally, so typed handlers get the row mainly for identity.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                RaiseEvent pvaaEqtBonusFreezeUnitTrnViewRowDeleted(Me, New pvaaEqtBonusFreezeUnitTrnViewRowChangeEvent(CType(e.Row, pvaaEqtBonusFreezeUnitTrnViewRow), e.Action))
            End Sub

            ''' <summary>
            ''' Fires before deletion, while the row's values are still readable. Base handlers run
            ''' before the typed event here too.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                RaiseEvent pvaaEqtBonusFreezeUnitTrnViewRowDeleting(Me, New pvaaEqtBonusFreezeUnitTrnViewRowChangeEvent(CType(e.Row, pvaaEqtBonusFreezeUnitTrnViewRow), e.Action))
            End Sub

            ''' <summary>
            ''' Rows.Remove detaches the row at once. Unlike row.Delete, it leaves no Deleted row
            ''' behind, so a later adapter update never sees it as a deletion.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Sub RemovepvaaEqtBonusFreezeUnitTrnViewRow(ByVal row As pvaaEqtBonusFreezeUnitTrnViewRow)
                Me.Rows.Remove(row)
            End Sub

            ''' <summary>
            ''' Schema provider named by the XmlSchemaProviderAttribute pattern. It builds a complex
            ''' type holding any XML Schema content followed by one required diffgram element, and
            ''' two fixed attributes that identify the DataSet namespace and this table's type. It
            ''' also ensures the DataSet's full schema is in xs, and returns the same type object
            ''' whether or not the schema was added.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A new DsProEqtBo is created only to read its Namespace and its serializable
                ' schema; no table data is involved.
                Dim ds As DsProEqtBo = New DsProEqtBo()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 with MaxOccurs Decimal.MaxValue lets the schema section appear any
                ' number of times or not at all. Lax processing validates this content only where
                ' a matching schema is known.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' The diffgram element must appear exactly once, because MaxOccurs keeps its
                ' default of 1.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' FixedValue pins the attribute, so an instance declaring a different namespace or
                ' table type name does not match this type.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "pvaaEqtBonusFreezeUnitTrnViewDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' When xs already holds schemas for the DataSet's target namespace, each one is
                ' serialized and compared byte for byte with this DataSet's schema. An exact match
                ' returns early, so repeated calls do not register the same schema twice.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' s1 is written once and reused for every comparison, while s2 is refilled
                        ' for each candidate schema.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                            ' Clearing s2 before each write stops a shorter candidate from keeping
                            ' trailing bytes from the previous one, which could otherwise make
                            ' lengths and bytes appear equal.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Only schemas of equal byte length are compared further; a length
                            ' difference alone proves they differ.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0

                                ' Reads a byte from each stream in lockstep until the end of s1 or
                                ' the first mismatch. For three-byte streams differing at the
                                ' second byte, both reads advance Position to 2 before the
                                ' mismatch stops the loop. Position 2 is not 3, so that candidate
                                ' is rejected.
                                Do While ((s1.Position <> s1.Length) _
                                            AndAlso (s1.ReadByte = s2.ReadByte))


                                Loop
                                ' Only a loop that ran off the end of s1 saw every byte match,
                                ' which proves the schema is already present.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If

                        Loop
                    Finally
                        ' The Finally block closes both streams on every path, including the early
                        ' Return from inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close()
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close()
                        End If
                    End Try
                End If
                ' Reached when xs has no schema for this namespace, or has only schemas that
                ' differ from this one. In the second case the new schema is added alongside the
                ' differing ones.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class

        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(), _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
        Partial Public Class InvEventLookupDataTable
            Inherits Global.System.Data.TypedTableBase(Of InvEventLookupRow)

            ''' <summary>
            ''' Column handle exposed through qEventGroupIDColumn so callers can reach the column
            ''' without a name lookup.
            ''' </summary>
            Private columnqEventGroupID As Global.System.Data.DataColumn

            ''' <summary>
            ''' Column handle exposed through EventGrpNameColumn.
            ''' </summary>
            Private columnEventGrpName As Global.System.Data.DataColumn

            ''' <summary>
            ''' Creates an empty table named "InvEventLookup". BeginInit and EndInit bracket
            ''' InitClass so that column setup is treated as one initialization step.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Sub New()
                MyBase.New()
                Me.TableName = "InvEventLookup"
                Me.BeginInit()
                Me.InitClass()
                Me.EndInit()
            End Sub

            ''' <summary>
            ''' Copies only the table-level settings from the given table, not its columns or rows.
            ''' CaseSensitive, Locale and Namespace are copied only where the source differs from
            ''' its DataSet, so values the source inherited stay inherited here. The source must
            ''' belong to a DataSet, because that DataSet's settings are read.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New()
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string form, so two cultures with the same name
                ' count as equal.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied whether or not they differ from the
                ' DataSet.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub

            ''' <summary>
            ''' Deserialization constructor: the base restores the schema and data, then InitVars
            ''' rebinds the column fields by name. Without that step, the column properties would
            ''' return Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars()
            End Sub

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property qEventGroupIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqEventGroupID
                End Get
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property EventGrpNameColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnEventGrpName
                End Get
            End Property

            ''' <summary>
            ''' Same value as Rows.Count. Browsable(False) keeps it out of designer property grids.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
             Global.System.ComponentModel.Browsable(False)> _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property

            ''' <summary>
            ''' Typed indexer over Rows, so table(0) returns the first row already cast. An index
            ''' outside 0 to Count minus 1 raises IndexOutOfRangeException; for example, table(2) on
            ''' a table with two rows.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Default ReadOnly Property Item(ByVal index As Integer) As InvEventLookupRow
                Get
                    Return CType(Me.Rows(index), InvEventLookupRow)
                End Get
            End Property

        End Class

    End Class
End Namespace
