' Defines the schema of a typed data table in which each row holds one position transaction, and
' passes the table's row events on as typed events. InitClass adds 95 columns in a fixed order,
' makes qEventTrxID the primary key, and then sets null rules and string length limits. It must
' run before any row is created or loaded. Rows the table creates come from NewRowFromBuilder,
' which both Newv_LorvoVexPositionTrnRow and the base table's own row creation call, so those rows
' can be cast to v_LorvoVexPositionTrnRow. The four On* overrides call the base handler first and
' then raise the matching typed event with that cast row.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_SysaVel
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class v_LorvoVexPositionTrnDataTable
            Inherits TypedTableBase(Of v_LorvoVexPositionTrnRow)
            
            ''' <summary>
            ''' Builds the schema in three steps. First every column is created and added, then the
            ''' primary-key constraint is placed on qEventTrxID, and then null and length rules are
            ''' set column by column. The steps cannot run twice on the same table, because
            ''' Columns.Add throws a DuplicateNameException for a second column named qEventTrxID.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Columns are added in this order, and the order fixes their ordinals: qEventTrxID
                ' is 0, qTrnCode is 1, and so on up to InternalSectorName at 94. ItemArray values,
                ' LoadDataRow arrays and any code that reads columns by index depend on this
                ' order. Inserting or moving a column here shifts every later index by one.
                Me.columnqEventTrxID = New DataColumn("qEventTrxID", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqEventTrxID)
                Me.columnqTrnCode = New DataColumn("qTrnCode", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqTrnCode)
                Me.columnqProductType = New DataColumn("qProductType", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqProductType)
                Me.columnSettleID = New DataColumn("SettleID", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSettleID)
                Me.columnSettleGroup = New DataColumn("SettleGroup", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSettleGroup)
                Me.columnMasterBuyID = New DataColumn("MasterBuyID", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMasterBuyID)
                ' qTranMethod is Int16, as are SettFlag, ReversalFlag, PlaceFlag, UTFlag,
                ' qKLSESector, CrossTrade and ListedFlag. These columns hold only -32768 to 32767,
                ' so a value such as 40000 cannot be stored in any of them.
                Me.columnqTranMethod = New DataColumn("qTranMethod", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqTranMethod)
                Me.columnqFundCode = New DataColumn("qFundCode", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnqCDSAcc = New DataColumn("qCDSAcc", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCDSAcc)
                ' TradeDate through AccDate are DateTime columns that reject DBNull. A row
                ' therefore cannot leave any of these five dates empty.
                Me.columnTradeDate = New DataColumn("TradeDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTradeDate)
                Me.columnValueDate = New DataColumn("ValueDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnValueDate)
                Me.columnPayDate = New DataColumn("PayDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPayDate)
                Me.columnMaturityDate = New DataColumn("MaturityDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMaturityDate)
                Me.columnAccDate = New DataColumn("AccDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAccDate)
                Me.columnqAssetAccType = New DataColumn("qAssetAccType", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqAssetAccType)
                Me.columnqCPCode = New DataColumn("qCPCode", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCPCode)
                ' TranPrice, fTranRefPrice, ExchgRateSF and TranYTM are Double, while the amount
                ' columns from UnitFaceValue on are Decimal. The two groups round differently: 0.1
                ' + 0.2 is exactly 0.3 in Decimal but not in Double.
                Me.columnTranPrice = New DataColumn("TranPrice", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTranPrice)
                Me.columnfTranRefPrice = New DataColumn("fTranRefPrice", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnfTranRefPrice)
                Me.columnSettCurrency = New DataColumn("SettCurrency", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSettCurrency)
                Me.columnPaymentEntity = New DataColumn("PaymentEntity", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPaymentEntity)
                Me.columnqStockCode = New DataColumn("qStockCode", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnContractNote = New DataColumn("ContractNote", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnContractNote)
                Me.columnExchgRateSF = New DataColumn("ExchgRateSF", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExchgRateSF)
                Me.columnTranYTM = New DataColumn("TranYTM", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTranYTM)
                Me.columnUnitFaceValue = New DataColumn("UnitFaceValue", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnitFaceValue)
                Me.columnCummFV = New DataColumn("CummFV", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCummFV)
                Me.columnCostSC = New DataColumn("CostSC", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCostSC)
                Me.columnCostFC = New DataColumn("CostFC", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCostFC)
                Me.columnCummCost = New DataColumn("CummCost", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCummCost)
                Me.columnSCGrossProceed = New DataColumn("SCGrossProceed", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSCGrossProceed)
                Me.columnSCNetProceed = New DataColumn("SCNetProceed", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSCNetProceed)
                ' AccSCNetProceed is a String of at most 30 characters even though it sits beside
                ' Decimal amounts. AccProceed, AccCapital, AccTI, AccGain, AccAmortAccre,
                ' AccExpenses, AccFXGnL, AccSCControl and AccPreAcq follow the same pattern: each
                ' is a 30-character String placed right after a Decimal column.
                Me.columnAccSCNetProceed = New DataColumn("AccSCNetProceed", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAccSCNetProceed)
                Me.columnTranProceed = New DataColumn("TranProceed", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTranProceed)
                Me.columnAccProceed = New DataColumn("AccProceed", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAccProceed)
                Me.columnTranBuyCapital = New DataColumn("TranBuyCapital", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTranBuyCapital)
                Me.columnAccCapital = New DataColumn("AccCapital", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAccCapital)
                Me.columnTranIncome = New DataColumn("TranIncome", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTranIncome)
                Me.columnAccTI = New DataColumn("AccTI", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAccTI)
                Me.columnTranGains = New DataColumn("TranGains", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTranGains)
                Me.columnAccGain = New DataColumn("AccGain", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAccGain)
                Me.columnTranAmortAccre = New DataColumn("TranAmortAccre", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTranAmortAccre)
                Me.columnAccAmortAccre = New DataColumn("AccAmortAccre", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAccAmortAccre)
                Me.columnTranExpenses = New DataColumn("TranExpenses", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTranExpenses)
                Me.columnAccExpenses = New DataColumn("AccExpenses", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAccExpenses)
                Me.columnTranFXGnL = New DataColumn("TranFXGnL", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTranFXGnL)
                Me.columnAccFXGnL = New DataColumn("AccFXGnL", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAccFXGnL)
                Me.columnMarriedDeal = New DataColumn("MarriedDeal", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMarriedDeal)
                Me.columnBrokerageFee = New DataColumn("BrokerageFee", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBrokerageFee)
                Me.columnClearingFee = New DataColumn("ClearingFee", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnClearingFee)
                Me.columnStampDuty = New DataColumn("StampDuty", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStampDuty)
                Me.columnCustodianFeeCC = New DataColumn("CustodianFeeCC", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCustodianFeeCC)
                Me.columnCustodianFeeFC = New DataColumn("CustodianFeeFC", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCustodianFeeFC)
                Me.columnCustodianCode = New DataColumn("CustodianCode", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCustodianCode)
                Me.columnCustDebitGL = New DataColumn("CustDebitGL", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCustDebitGL)
                Me.columnCustCreditGL = New DataColumn("CustCreditGL", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCustCreditGL)
                Me.columnCustSettleID = New DataColumn("CustSettleID", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCustSettleID)
                Me.columnCustCurrency = New DataColumn("CustCurrency", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCustCurrency)
                Me.columnSettFlag = New DataColumn("SettFlag", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSettFlag)
                Me.columnReversalFlag = New DataColumn("ReversalFlag", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnReversalFlag)
                Me.columnTrialBalanceRef = New DataColumn("TrialBalanceRef", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTrialBalanceRef)
                Me.columnCapProcDate = New DataColumn("CapProcDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCapProcDate)
                Me.columnProcessDate = New DataColumn("ProcessDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnProcessDate)
                Me.columnDealerKeyInDate = New DataColumn("DealerKeyInDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDealerKeyInDate)
                Me.columnDealerKeyInBy = New DataColumn("DealerKeyInBy", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDealerKeyInBy)
                Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                Me.columnFundName = New DataColumn("FundName", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundName)
                Me.columnStockCurrency = New DataColumn("StockCurrency", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStockCurrency)
                Me.columnStockName = New DataColumn("StockName", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStockName)
                Me.columnPlaceFlag = New DataColumn("PlaceFlag", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPlaceFlag)
                Me.columnUTFlag = New DataColumn("UTFlag", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUTFlag)
                Me.columnFundCurrency = New DataColumn("FundCurrency", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundCurrency)
                Me.columnSettleTrnAccDt = New DataColumn("SettleTrnAccDt", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSettleTrnAccDt)
                Me.columnDescription = New DataColumn("Description", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDescription)
                Me.columnCPName = New DataColumn("CPName", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCPName)
                Me.columnqCountry = New DataColumn("qCountry", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCountry)
                Me.columnqAssetClass = New DataColumn("qAssetClass", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqAssetClass)
                Me.columnqManagerCode = New DataColumn("qManagerCode", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqManagerCode)
                Me.columnPurchaseDate = New DataColumn("PurchaseDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPurchaseDate)
                Me.columnqKLSESector = New DataColumn("qKLSESector", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqKLSESector)
                Me.columnCshTypeDesc = New DataColumn("CshTypeDesc", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCshTypeDesc)
                Me.columnRevDate = New DataColumn("RevDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRevDate)
                Me.columnqIssuerCode = New DataColumn("qIssuerCode", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqIssuerCode)
                Me.columnCrossTrade = New DataColumn("CrossTrade", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCrossTrade)
                Me.columnListedFlag = New DataColumn("ListedFlag", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnListedFlag)
                ' StockCycle is the only Int32 column. It is also one of five numeric columns that
                ' accept DBNull; the other four are PlaceFlag, UTFlag, qKLSESector and ListedFlag.
                Me.columnStockCycle = New DataColumn("StockCycle", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStockCycle)
                Me.columnTranSCControl = New DataColumn("TranSCControl", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTranSCControl)
                Me.columnAccSCControl = New DataColumn("AccSCControl", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAccSCControl)
                Me.columnqBankAccNo = New DataColumn("qBankAccNo", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqBankAccNo)
                Me.columnTranPreAcq = New DataColumn("TranPreAcq", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTranPreAcq)
                Me.columnAccPreAcq = New DataColumn("AccPreAcq", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAccPreAcq)
                Me.columnVAT = New DataColumn("VAT", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnVAT)
                Me.columnGSTRevCharge = New DataColumn("GSTRevCharge", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGSTRevCharge)
                Me.columnKLSESectorName = New DataColumn("KLSESectorName", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKLSESectorName)
                Me.columnInternalSectorName = New DataColumn("InternalSectorName", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnInternalSectorName)
                ' Because isPrimaryKey is True, this constraint makes qEventTrxID the table's
                ' primary key. Rows.Find can then look a row up by that value, and while
                ' constraints are enforced, adding a second row with the same qEventTrxID throws a
                ' ConstraintException. The constraint has to come after the column is in Columns,
                ' because a UniqueConstraint may only refer to columns of its own table.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqEventTrxID}, true))
                ' A primary key column must already be non-null and unique, so these two settings
                ' match what the constraint above requires.
                Me.columnqEventTrxID.AllowDBNull = false
                Me.columnqEventTrxID.Unique = true
                ' MaxLength caps how many characters a string value may have. Setting qEventTrxID
                ' to a 20-character string throws an ArgumentException, while a 19-character
                ' string is accepted. Every MaxLength below works the same way: qTrnCode takes at
                ' most 2 characters, so "ABC" is rejected.
                Me.columnqEventTrxID.MaxLength = 19
                ' Every column up to KeyInBy rejects DBNull, and so do several columns further
                ' down. No column has a default value, so a row from Newv_LorvoVexPositionTrnRow
                ' starts with every field set to DBNull. Each of these fields must be assigned
                ' before the row goes into Rows, or the add throws a NoNullAllowedException.
                Me.columnqTrnCode.AllowDBNull = false
                Me.columnqTrnCode.MaxLength = 2
                Me.columnqProductType.AllowDBNull = false
                Me.columnqProductType.MaxLength = 3
                Me.columnSettleID.AllowDBNull = false
                Me.columnSettleID.MaxLength = 19
                Me.columnSettleGroup.AllowDBNull = false
                Me.columnSettleGroup.MaxLength = 50
                ' MasterBuyID allows 26 characters, while SettleID, qCDSAcc, CustSettleID and
                ' qEventTrxID allow 19.
                Me.columnMasterBuyID.AllowDBNull = false
                Me.columnMasterBuyID.MaxLength = 26
                Me.columnqTranMethod.AllowDBNull = false
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.MaxLength = 15
                Me.columnqCDSAcc.AllowDBNull = false
                Me.columnqCDSAcc.MaxLength = 19
                Me.columnTradeDate.AllowDBNull = false
                Me.columnValueDate.AllowDBNull = false
                Me.columnPayDate.AllowDBNull = false
                Me.columnMaturityDate.AllowDBNull = false
                Me.columnAccDate.AllowDBNull = false
                Me.columnqAssetAccType.AllowDBNull = false
                Me.columnqAssetAccType.MaxLength = 3
                Me.columnqCPCode.AllowDBNull = false
                Me.columnqCPCode.MaxLength = 20
                Me.columnTranPrice.AllowDBNull = false
                Me.columnfTranRefPrice.AllowDBNull = false
                ' SettCurrency, CustCurrency, StockCurrency and FundCurrency all allow 3
                ' characters. Only SettCurrency and CustCurrency reject DBNull.
                Me.columnSettCurrency.AllowDBNull = false
                Me.columnSettCurrency.MaxLength = 3
                Me.columnPaymentEntity.AllowDBNull = false
                Me.columnPaymentEntity.MaxLength = 20
                Me.columnqStockCode.AllowDBNull = false
                Me.columnqStockCode.MaxLength = 50
                Me.columnContractNote.AllowDBNull = false
                Me.columnContractNote.MaxLength = 20
                Me.columnExchgRateSF.AllowDBNull = false
                Me.columnTranYTM.AllowDBNull = false
                Me.columnUnitFaceValue.AllowDBNull = false
                Me.columnCummFV.AllowDBNull = false
                Me.columnCostSC.AllowDBNull = false
                Me.columnCostFC.AllowDBNull = false
                Me.columnCummCost.AllowDBNull = false
                Me.columnSCGrossProceed.AllowDBNull = false
                Me.columnSCNetProceed.AllowDBNull = false
                Me.columnAccSCNetProceed.AllowDBNull = false
                Me.columnAccSCNetProceed.MaxLength = 30
                Me.columnTranProceed.AllowDBNull = false
                Me.columnAccProceed.AllowDBNull = false
                Me.columnAccProceed.MaxLength = 30
                Me.columnTranBuyCapital.AllowDBNull = false
                Me.columnAccCapital.AllowDBNull = false
                Me.columnAccCapital.MaxLength = 30
                Me.columnTranIncome.AllowDBNull = false
                Me.columnAccTI.AllowDBNull = false
                Me.columnAccTI.MaxLength = 30
                Me.columnTranGains.AllowDBNull = false
                Me.columnAccGain.AllowDBNull = false
                Me.columnAccGain.MaxLength = 30
                Me.columnTranAmortAccre.AllowDBNull = false
                Me.columnAccAmortAccre.AllowDBNull = false
                Me.columnAccAmortAccre.MaxLength = 30
                Me.columnTranExpenses.AllowDBNull = false
                Me.columnAccExpenses.AllowDBNull = false
                Me.columnAccExpenses.MaxLength = 30
                Me.columnTranFXGnL.AllowDBNull = false
                Me.columnAccFXGnL.AllowDBNull = false
                Me.columnAccFXGnL.MaxLength = 30
                Me.columnMarriedDeal.AllowDBNull = false
                Me.columnMarriedDeal.MaxLength = 3
                Me.columnBrokerageFee.AllowDBNull = false
                Me.columnClearingFee.AllowDBNull = false
                Me.columnStampDuty.AllowDBNull = false
                Me.columnCustodianFeeCC.AllowDBNull = false
                Me.columnCustodianFeeFC.AllowDBNull = false
                Me.columnCustodianCode.AllowDBNull = false
                Me.columnCustodianCode.MaxLength = 20
                Me.columnCustDebitGL.AllowDBNull = false
                Me.columnCustDebitGL.MaxLength = 30
                Me.columnCustCreditGL.AllowDBNull = false
                Me.columnCustCreditGL.MaxLength = 30
                ' CustSettleID has the same 19-character limit as SettleID. A value that fits
                ' SettleID therefore also fits CustSettleID.
                Me.columnCustSettleID.AllowDBNull = false
                Me.columnCustSettleID.MaxLength = 19
                Me.columnCustCurrency.AllowDBNull = false
                Me.columnCustCurrency.MaxLength = 3
                Me.columnSettFlag.AllowDBNull = false
                Me.columnReversalFlag.AllowDBNull = false
                ' TrialBalanceRef allows only 6 characters, so a 7-character reference is rejected
                ' even though the column is required.
                Me.columnTrialBalanceRef.AllowDBNull = false
                Me.columnTrialBalanceRef.MaxLength = 6
                Me.columnCapProcDate.AllowDBNull = false
                Me.columnProcessDate.AllowDBNull = false
                Me.columnDealerKeyInDate.AllowDBNull = false
                Me.columnDealerKeyInBy.AllowDBNull = false
                Me.columnDealerKeyInBy.MaxLength = 20
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 20
                ' From FundName on, only ten columns reject DBNull: PurchaseDate, RevDate,
                ' CrossTrade, TranSCControl, AccSCControl, qBankAccNo, TranPreAcq, AccPreAcq, VAT
                ' and GSTRevCharge. The rest, such as FundName, StockName, CPName and the two
                ' sector names, keep the default of allowing DBNull and may stay empty when a row
                ' is added.
                Me.columnFundName.MaxLength = 350
                Me.columnStockCurrency.MaxLength = 3
                Me.columnStockName.MaxLength = 200
                Me.columnFundCurrency.MaxLength = 3
                ' Description allows 500 characters, the largest limit in the table; FundName
                ' comes next at 350.
                Me.columnDescription.MaxLength = 500
                Me.columnCPName.MaxLength = 150
                ' qCountry allows 2 characters, the same as qTrnCode, so a 3-letter value is
                ' rejected in either column.
                Me.columnqCountry.MaxLength = 2
                Me.columnqAssetClass.MaxLength = 10
                Me.columnqManagerCode.MaxLength = 15
                ' PurchaseDate and RevDate reject DBNull even though most columns around them
                ' accept it, so every row must carry both dates.
                Me.columnPurchaseDate.AllowDBNull = false
                Me.columnCshTypeDesc.MaxLength = 50
                Me.columnRevDate.AllowDBNull = false
                Me.columnqIssuerCode.MaxLength = 20
                Me.columnCrossTrade.AllowDBNull = false
                Me.columnTranSCControl.AllowDBNull = false
                Me.columnAccSCControl.AllowDBNull = false
                Me.columnAccSCControl.MaxLength = 30
                ' qBankAccNo rejects DBNull, but an empty string still passes. AllowDBNull checks
                ' only for DBNull, and MaxLength sets only an upper bound.
                Me.columnqBankAccNo.AllowDBNull = false
                Me.columnqBankAccNo.MaxLength = 20
                Me.columnTranPreAcq.AllowDBNull = false
                Me.columnAccPreAcq.AllowDBNull = false
                Me.columnAccPreAcq.MaxLength = 30
                ' VAT and GSTRevCharge are the last required columns, so a row must carry a
                ' Decimal in each, even if it is zero.
                Me.columnVAT.AllowDBNull = false
                Me.columnGSTRevCharge.AllowDBNull = false
                ' The two sector-name columns take up to 150 characters and may be DBNull.
                ' qKLSESector, also nullable, is Int16 instead of a string.
                Me.columnKLSESectorName.MaxLength = 150
                Me.columnInternalSectorName.MaxLength = 150
            End Sub
            
            ''' <summary>
            ''' Returns a detached row that uses the schema InitClass set up. The row is not part of
            ''' Rows until it is passed to Rows.Add, and the null and length rules on required
            ''' fields are checked only at that point. The cast cannot fail, because
            ''' NewRowFromBuilder returns only this row type.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newv_LorvoVexPositionTrnRow() As v_LorvoVexPositionTrnRow
                Return CType(Me.NewRow,v_LorvoVexPositionTrnRow)
            End Function
            
            ''' <summary>
            ''' The builder carries the table and record slot that the base class supplies, and it
            ''' is passed unchanged to the row's constructor.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' NewRow and row loading both create their rows through this method. If it
                ' returned any other type, the casts to v_LorvoVexPositionTrnRow in this class would
                ' fail.
                Return New v_LorvoVexPositionTrnRow(builder)
            End Function
            
            ''' <summary>
            ''' The base table uses this type when it creates row arrays. Arrays returned by methods
            ''' such as Select therefore hold v_LorvoVexPositionTrnRow elements and can be cast to
            ''' that array type.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(v_LorvoVexPositionTrnRow)
            End Function
            
            ''' <summary>
            ''' The base call comes first, so handlers on the plain RowChanged event run before the
            ''' typed event. The Nothing check skips building the event-argument object when no
            ''' typed handler is attached; RaiseEvent alone would simply do nothing in that case.
            ''' e.Action is passed through, so handlers can tell an add from a change or a commit.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.v_LorvoVexPositionTrnRowChangedEvent) Is Nothing) Then
                    RaiseEvent v_LorvoVexPositionTrnRowChanged(Me, New v_LorvoVexPositionTrnRowChangeEvent(CType(e.Row,v_LorvoVexPositionTrnRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Changing fires before the change is applied, so a handler can throw to stop it; if
            ''' it throws during an add, the row is not added. As with the other events, the typed
            ''' event fires after the base RowChanging handlers.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.v_LorvoVexPositionTrnRowChangingEvent) Is Nothing) Then
                    RaiseEvent v_LorvoVexPositionTrnRowChanging(Me, New v_LorvoVexPositionTrnRowChangeEvent(CType(e.Row,v_LorvoVexPositionTrnRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' By the time this runs, the row is already deleted. A row in the Deleted state throws
            ''' DeletedRowInaccessibleException when its current values are read, so a handler here
            ''' has to read DataRowVersion.Original.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.v_LorvoVexPositionTrnRowDeletedEvent) Is Nothing) Then
                    RaiseEvent v_LorvoVexPositionTrnRowDeleted(Me, New v_LorvoVexPositionTrnRowChangeEvent(CType(e.Row,v_LorvoVexPositionTrnRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Deleting fires before the row changes state, so its current values can still be read
            ''' here. Throwing from a handler stops the delete.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.v_LorvoVexPositionTrnRowDeletingEvent) Is Nothing) Then
                    RaiseEvent v_LorvoVexPositionTrnRowDeleting(Me, New v_LorvoVexPositionTrnRowChangeEvent(CType(e.Row,v_LorvoVexPositionTrnRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove deletes the row and accepts that change at once, so no Deleted row is
            ''' left behind. A later adapter Update therefore has nothing to delete from the
            ''' database; use the row's Delete method when the deletion must be saved. Rows.Remove
            ''' throws if the row does not belong to this table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removev_LorvoVexPositionTrnRow(ByVal row As v_LorvoVexPositionTrnRow)
                Me.Rows.Remove(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
