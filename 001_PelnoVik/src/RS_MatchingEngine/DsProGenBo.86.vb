' Builds the schema and row plumbing for one typed DataTable nested inside the DsProGenBo DataSet,
' whose rows are instances of the matching typed row class. InitClass creates every column with
' its .NET type, adds them in a fixed order, makes qEventTrxID the primary key, and sets null and
' length limits that the base DataTable enforces on every add or edit. The table overrides
' NewRowFromBuilder and GetRowType, so every row it creates, fills or loads is the typed row
' class. The two row-event overrides forward the base table's change notifications to typed events
' whose arguments carry the typed row and the change action.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace RS_MatchingEngine
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class pvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelIDDataTable
            Inherits TypedTableBase(Of pvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelIDRow)
            
            ''' <summary>
            ''' Runs once while the table is built and must finish before any row exists. Each
            ''' column is stored in its field and added to the base Columns collection. The
            ''' constraint and per-column limits are set only after all columns are present, so the
            ''' rules apply to every row added later, including rows filled from a data source.
            ''' Reordering or renaming columns here changes what ordinals and name-based column
            ''' mapping resolve to.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Columns get ordinals in the order they are added here: qEventTrxID is 0,
                ' qTrnCode is 1 and qProductType is 2. ItemArray(2) of any row is therefore the
                ' qProductType value. MappingType.Element makes each column a child element, not
                ' an attribute, when the DataSet is written to or read from XML.
                Me.columnqEventTrxID = New DataColumn("qEventTrxID", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnqEventTrxID)
                Me.columnqTrnCode = New DataColumn("qTrnCode", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnqTrnCode)
                Me.columnqProductType = New DataColumn("qProductType", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnqProductType)
                Me.columnRemarks = New DataColumn("Remarks", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnRemarks)
                Me.columnSettleID = New DataColumn("SettleID", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnSettleID)
                Me.columnSettleGroup = New DataColumn("SettleGroup", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnSettleGroup)
                Me.columnqVoucherID = New DataColumn("qVoucherID", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnqVoucherID)
                Me.columnMasterBuyID = New DataColumn("MasterBuyID", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnMasterBuyID)
                ' Short columns such as this one hold 16-bit signed integers from -32768 to 32767.
                ' Assigning a value outside that range fails on conversion instead of wrapping.
                Me.columnqTranMethod = New DataColumn("qTranMethod", GetType(Short), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnqTranMethod)
                Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnqCDSAcc = New DataColumn("qCDSAcc", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnqCDSAcc)
                ' GetType(Date) is System.DateTime. Like the other date columns, it is made
                ' non-nullable further down and has no default value.
                Me.columnTradeDate = New DataColumn("TradeDate", GetType(Date), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnTradeDate)
                Me.columnValueDate = New DataColumn("ValueDate", GetType(Date), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnValueDate)
                Me.columnPayDate = New DataColumn("PayDate", GetType(Date), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnPayDate)
                Me.columnMaturityDate = New DataColumn("MaturityDate", GetType(Date), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnMaturityDate)
                Me.columnAccDate = New DataColumn("AccDate", GetType(Date), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnAccDate)
                Me.columnRevDate = New DataColumn("RevDate", GetType(Date), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnRevDate)
                Me.columnqAssetAccType = New DataColumn("qAssetAccType", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnqAssetAccType)
                Me.columnqCPCode = New DataColumn("qCPCode", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnqCPCode)
                ' Double columns such as prices, yields, rates and Coupon are binary floating
                ' point. Summing them can leave small errors: 0.1 + 0.2 gives 0.30000000000000004.
                ' The Decimal columns hold exact base-10 values instead.
                Me.columnTranPrice = New DataColumn("TranPrice", GetType(Double), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnTranPrice)
                Me.columnfTranRefPrice = New DataColumn("fTranRefPrice", GetType(Double), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnfTranRefPrice)
                Me.columnWSPrice = New DataColumn("WSPrice", GetType(Double), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnWSPrice)
                Me.columnWSYTM = New DataColumn("WSYTM", GetType(Double), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnWSYTM)
                ' Decimal columns keep exact base-10 digits, so 0.1 + 0.2 is exactly 0.3. Any code
                ' that copies these values into Double columns or variables loses that exactness.
                Me.columnWSProfit = New DataColumn("WSProfit", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnWSProfit)
                Me.columnWSSettledValue = New DataColumn("WSSettledValue", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnWSSettledValue)
                Me.columnSettCurrency = New DataColumn("SettCurrency", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnSettCurrency)
                Me.columnqBankAccNo = New DataColumn("qBankAccNo", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnqBankAccNo)
                Me.columnPaymentEntity = New DataColumn("PaymentEntity", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnPaymentEntity)
                Me.columnqStockCode = New DataColumn("qStockCode", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnContractNote = New DataColumn("ContractNote", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnContractNote)
                Me.columnExchgRateSF = New DataColumn("ExchgRateSF", GetType(Double), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnExchgRateSF)
                Me.columnTranYTM = New DataColumn("TranYTM", GetType(Double), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnTranYTM)
                Me.columnSellYTM = New DataColumn("SellYTM", GetType(Double), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnSellYTM)
                Me.columnAmortYTM = New DataColumn("AmortYTM", GetType(Double), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnAmortYTM)
                Me.columnUnitFaceValue = New DataColumn("UnitFaceValue", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnUnitFaceValue)
                Me.columnCummFV = New DataColumn("CummFV", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnCummFV)
                Me.columnBaseMasterUnits = New DataColumn("BaseMasterUnits", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnBaseMasterUnits)
                Me.columnExFaceValue = New DataColumn("ExFaceValue", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnExFaceValue)
                Me.columnCostSC = New DataColumn("CostSC", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnCostSC)
                Me.columnCostFC = New DataColumn("CostFC", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnCostFC)
                Me.columnCummCost = New DataColumn("CummCost", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnCummCost)
                Me.columnSCGrossProceed = New DataColumn("SCGrossProceed", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnSCGrossProceed)
                ' From here to AccFXGnL the columns come in pairs: a Decimal column followed by a
                ' String column. Further down, each String column of a pair gets the same
                ' 30-character limit.
                Me.columnTranSCControl = New DataColumn("TranSCControl", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnTranSCControl)
                Me.columnAccSCControl = New DataColumn("AccSCControl", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnAccSCControl)
                Me.columnSCNetProceed = New DataColumn("SCNetProceed", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnSCNetProceed)
                Me.columnAccSCNetProceed = New DataColumn("AccSCNetProceed", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnAccSCNetProceed)
                Me.columnTranProceed = New DataColumn("TranProceed", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnTranProceed)
                Me.columnAccProceed = New DataColumn("AccProceed", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnAccProceed)
                Me.columnTranBuyCapital = New DataColumn("TranBuyCapital", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnTranBuyCapital)
                Me.columnAccCapital = New DataColumn("AccCapital", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnAccCapital)
                Me.columnTranIncome = New DataColumn("TranIncome", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnTranIncome)
                Me.columnAccTI = New DataColumn("AccTI", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnAccTI)
                Me.columnTranGains = New DataColumn("TranGains", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnTranGains)
                Me.columnAccGain = New DataColumn("AccGain", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnAccGain)
                Me.columnTranAmortAccre = New DataColumn("TranAmortAccre", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnTranAmortAccre)
                Me.columnAccAmortAccre = New DataColumn("AccAmortAccre", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnAccAmortAccre)
                Me.columnTranPreAcq = New DataColumn("TranPreAcq", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnTranPreAcq)
                Me.columnAccPreAcq = New DataColumn("AccPreAcq", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnAccPreAcq)
                Me.columnTranExpenses = New DataColumn("TranExpenses", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnTranExpenses)
                Me.columnAccExpenses = New DataColumn("AccExpenses", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnAccExpenses)
                Me.columnTranFXGnL = New DataColumn("TranFXGnL", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnTranFXGnL)
                Me.columnAccFXGnL = New DataColumn("AccFXGnL", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnAccFXGnL)
                Me.columnMarriedDeal = New DataColumn("MarriedDeal", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnMarriedDeal)
                Me.columnBrokerageFee = New DataColumn("BrokerageFee", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnBrokerageFee)
                Me.columnClearingFee = New DataColumn("ClearingFee", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnClearingFee)
                Me.columnStampDuty = New DataColumn("StampDuty", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnStampDuty)
                Me.columnOtherFee = New DataColumn("OtherFee", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnOtherFee)
                Me.columnVAT = New DataColumn("VAT", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnVAT)
                Me.columnVATF = New DataColumn("VATF", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnVATF)
                Me.columnSalesTax = New DataColumn("SalesTax", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnSalesTax)
                Me.columnTransactionLevy = New DataColumn("TransactionLevy", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnTransactionLevy)
                Me.columnGSTRevCharge = New DataColumn("GSTRevCharge", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnGSTRevCharge)
                Me.columnCustodianFeeCC = New DataColumn("CustodianFeeCC", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnCustodianFeeCC)
                Me.columnCustodianFeeFC = New DataColumn("CustodianFeeFC", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnCustodianFeeFC)
                Me.columnCustodianCode = New DataColumn("CustodianCode", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnCustodianCode)
                Me.columnCustDebitGL = New DataColumn("CustDebitGL", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnCustDebitGL)
                Me.columnCustCreditGL = New DataColumn("CustCreditGL", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnCustCreditGL)
                Me.columnCustSettleID = New DataColumn("CustSettleID", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnCustSettleID)
                Me.columnCustCurrency = New DataColumn("CustCurrency", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnCustCurrency)
                Me.columnSettFlag = New DataColumn("SettFlag", GetType(Short), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnSettFlag)
                Me.columnReversalFlag = New DataColumn("ReversalFlag", GetType(Short), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnReversalFlag)
                Me.columnTrialBalanceRef = New DataColumn("TrialBalanceRef", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnTrialBalanceRef)
                Me.columnqMasterID = New DataColumn("qMasterID", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnqMasterID)
                Me.columnqEvtDeclareID = New DataColumn("qEvtDeclareID", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnqEvtDeclareID)
                Me.columnPurchaseDate = New DataColumn("PurchaseDate", GetType(Date), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnPurchaseDate)
                Me.columnCapProcDate = New DataColumn("CapProcDate", GetType(Date), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnCapProcDate)
                Me.columnProcessDate = New DataColumn("ProcessDate", GetType(Date), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnProcessDate)
                Me.columnCrossTrade = New DataColumn("CrossTrade", GetType(Short), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnCrossTrade)
                Me.columnContraTrade = New DataColumn("ContraTrade", GetType(Short), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnContraTrade)
                Me.columnLCD = New DataColumn("LCD", GetType(Date), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnLCD)
                Me.columnNCD = New DataColumn("NCD", GetType(Date), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnNCD)
                Me.columnParcelID = New DataColumn("ParcelID", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnParcelID)
                Me.columnSellParcelID = New DataColumn("SellParcelID", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnSellParcelID)
                ' CshRollOverFlag, ShortSellStatus and CshTrnAccruedValuation are 32-bit Integer
                ' columns, unlike the Short flag columns. Code that reads them must not narrow
                ' them to Short without a range check.
                Me.columnCshRollOverFlag = New DataColumn("CshRollOverFlag", GetType(Integer), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnCshRollOverFlag)
                Me.columnShortSellStatus = New DataColumn("ShortSellStatus", GetType(Integer), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnShortSellStatus)
                Me.columnqInvType = New DataColumn("qInvType", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnqInvType)
                Me.columnBCC = New DataColumn("BCC", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnBCC)
                Me.columnCshTrnAccruedValuation = New DataColumn("CshTrnAccruedValuation", GetType(Integer), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnCshTrnAccruedValuation)
                Me.columnParcelAveFlag = New DataColumn("ParcelAveFlag", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnParcelAveFlag)
                Me.columnZeroRatePriceOK = New DataColumn("ZeroRatePriceOK", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnZeroRatePriceOK)
                Me.columnValMethod = New DataColumn("ValMethod", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnValMethod)
                Me.columnDealerKeyInDate = New DataColumn("DealerKeyInDate", GetType(Date), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnDealerKeyInDate)
                Me.columnDealerKeyInBy = New DataColumn("DealerKeyInBy", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnDealerKeyInBy)
                Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' MstTrnID is the only column below that gets ReadOnly instead of AllowDBNull =
                ' false. It is therefore the one column that may hold DBNull.
                Me.columnMstTrnID = New DataColumn("MstTrnID", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnMstTrnID)
                Me.columnCoupon = New DataColumn("Coupon", GetType(Double), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnCoupon)
                ' The final True argument marks this unique constraint as the table's primary key.
                ' Rows.Find can then look rows up by qEventTrxID, and a second row with an
                ' existing key fails. Example: adding two rows whose qEventTrxID are both "X1"
                ' makes the second Rows.Add throw a ConstraintException while constraints are
                ' enforced.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqEventTrxID}, true))
                ' These two settings match what a primary-key column already requires: a null
                ' qEventTrxID is rejected and duplicates are rejected.
                Me.columnqEventTrxID.AllowDBNull = false
                Me.columnqEventTrxID.Unique = true
                ' MaxLength applies only to String columns. Assigning a longer string throws an
                ' ArgumentException. Here a 20-character qEventTrxID is refused, while 19
                ' characters are accepted.
                Me.columnqEventTrxID.MaxLength = 19
                ' Every column from here on, except MstTrnID, disallows DBNull and has no
                ' DefaultValue. A row from the New...Row method therefore starts with DBNull in
                ' each of these columns. Every one must be assigned before Rows.Add, or the add
                ' throws a NoNullAllowedException naming the first empty column.
                Me.columnqTrnCode.AllowDBNull = false
                ' Two characters is the limit: "AB" is accepted and "ABC" throws.
                Me.columnqTrnCode.MaxLength = 2
                Me.columnqProductType.AllowDBNull = false
                Me.columnqProductType.MaxLength = 3
                Me.columnRemarks.AllowDBNull = false
                ' 2147483647 is Int32.MaxValue, so Remarks has in effect no length limit, only the
                ' non-null rule.
                Me.columnRemarks.MaxLength = 2147483647
                Me.columnSettleID.AllowDBNull = false
                Me.columnSettleID.MaxLength = 19
                Me.columnSettleGroup.AllowDBNull = false
                Me.columnSettleGroup.MaxLength = 50
                Me.columnqVoucherID.AllowDBNull = false
                Me.columnqVoucherID.MaxLength = 100
                Me.columnMasterBuyID.AllowDBNull = false
                Me.columnMasterBuyID.MaxLength = 26
                ' qTranMethod is a Short column, so only the null rule is set. MaxLength would
                ' have no effect on a non-string column.
                Me.columnqTranMethod.AllowDBNull = false
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.MaxLength = 15
                Me.columnqCDSAcc.AllowDBNull = false
                Me.columnqCDSAcc.MaxLength = 19
                ' The date columns TradeDate through RevDate have no length limit. Each still
                ' needs a real DateTime before the row can be added.
                Me.columnTradeDate.AllowDBNull = false
                Me.columnValueDate.AllowDBNull = false
                Me.columnPayDate.AllowDBNull = false
                Me.columnMaturityDate.AllowDBNull = false
                Me.columnAccDate.AllowDBNull = false
                Me.columnRevDate.AllowDBNull = false
                Me.columnqAssetAccType.AllowDBNull = false
                Me.columnqAssetAccType.MaxLength = 3
                Me.columnqCPCode.AllowDBNull = false
                Me.columnqCPCode.MaxLength = 20
                Me.columnTranPrice.AllowDBNull = false
                Me.columnfTranRefPrice.AllowDBNull = false
                Me.columnWSPrice.AllowDBNull = false
                Me.columnWSYTM.AllowDBNull = false
                Me.columnWSProfit.AllowDBNull = false
                Me.columnWSSettledValue.AllowDBNull = false
                Me.columnSettCurrency.AllowDBNull = false
                Me.columnSettCurrency.MaxLength = 3
                Me.columnqBankAccNo.AllowDBNull = false
                Me.columnqBankAccNo.MaxLength = 20
                Me.columnPaymentEntity.AllowDBNull = false
                Me.columnPaymentEntity.MaxLength = 20
                Me.columnqStockCode.AllowDBNull = false
                Me.columnqStockCode.MaxLength = 50
                Me.columnContractNote.AllowDBNull = false
                Me.columnContractNote.MaxLength = 20
                Me.columnExchgRateSF.AllowDBNull = false
                Me.columnTranYTM.AllowDBNull = false
                Me.columnSellYTM.AllowDBNull = false
                Me.columnAmortYTM.AllowDBNull = false
                Me.columnUnitFaceValue.AllowDBNull = false
                Me.columnCummFV.AllowDBNull = false
                Me.columnBaseMasterUnits.AllowDBNull = false
                Me.columnExFaceValue.AllowDBNull = false
                Me.columnCostSC.AllowDBNull = false
                Me.columnCostFC.AllowDBNull = false
                Me.columnCummCost.AllowDBNull = false
                Me.columnSCGrossProceed.AllowDBNull = false
                Me.columnTranSCControl.AllowDBNull = false
                ' AccSCControl and the other String column of each Decimal/String pair share a
                ' 30-character limit. A longer value is rejected on assignment.
                Me.columnAccSCControl.AllowDBNull = false
                Me.columnAccSCControl.MaxLength = 30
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
                Me.columnTranPreAcq.AllowDBNull = false
                Me.columnAccPreAcq.AllowDBNull = false
                Me.columnAccPreAcq.MaxLength = 30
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
                Me.columnOtherFee.AllowDBNull = false
                Me.columnVAT.AllowDBNull = false
                Me.columnVATF.AllowDBNull = false
                Me.columnSalesTax.AllowDBNull = false
                Me.columnTransactionLevy.AllowDBNull = false
                Me.columnGSTRevCharge.AllowDBNull = false
                Me.columnCustodianFeeCC.AllowDBNull = false
                Me.columnCustodianFeeFC.AllowDBNull = false
                Me.columnCustodianCode.AllowDBNull = false
                Me.columnCustodianCode.MaxLength = 20
                Me.columnCustDebitGL.AllowDBNull = false
                Me.columnCustDebitGL.MaxLength = 30
                Me.columnCustCreditGL.AllowDBNull = false
                Me.columnCustCreditGL.MaxLength = 30
                Me.columnCustSettleID.AllowDBNull = false
                Me.columnCustSettleID.MaxLength = 19
                Me.columnCustCurrency.AllowDBNull = false
                Me.columnCustCurrency.MaxLength = 3
                Me.columnSettFlag.AllowDBNull = false
                Me.columnReversalFlag.AllowDBNull = false
                Me.columnTrialBalanceRef.AllowDBNull = false
                Me.columnTrialBalanceRef.MaxLength = 6
                Me.columnqMasterID.AllowDBNull = false
                Me.columnqMasterID.MaxLength = 26
                Me.columnqEvtDeclareID.AllowDBNull = false
                Me.columnqEvtDeclareID.MaxLength = 20
                Me.columnPurchaseDate.AllowDBNull = false
                Me.columnCapProcDate.AllowDBNull = false
                Me.columnProcessDate.AllowDBNull = false
                Me.columnCrossTrade.AllowDBNull = false
                Me.columnContraTrade.AllowDBNull = false
                Me.columnLCD.AllowDBNull = false
                Me.columnNCD.AllowDBNull = false
                Me.columnParcelID.AllowDBNull = false
                Me.columnParcelID.MaxLength = 50
                Me.columnSellParcelID.AllowDBNull = false
                Me.columnSellParcelID.MaxLength = 50
                Me.columnCshRollOverFlag.AllowDBNull = false
                Me.columnShortSellStatus.AllowDBNull = false
                Me.columnqInvType.AllowDBNull = false
                Me.columnqInvType.MaxLength = 10
                Me.columnBCC.AllowDBNull = false
                ' BCC, like Remarks, is given Int32.MaxValue as its limit, so only the null rule
                ' restricts it.
                Me.columnBCC.MaxLength = 2147483647
                Me.columnCshTrnAccruedValuation.AllowDBNull = false
                Me.columnParcelAveFlag.AllowDBNull = false
                Me.columnParcelAveFlag.MaxLength = 10
                Me.columnZeroRatePriceOK.AllowDBNull = false
                Me.columnZeroRatePriceOK.MaxLength = 3
                Me.columnValMethod.AllowDBNull = false
                Me.columnValMethod.MaxLength = 3
                Me.columnDealerKeyInDate.AllowDBNull = false
                Me.columnDealerKeyInBy.AllowDBNull = false
                Me.columnDealerKeyInBy.MaxLength = 20
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 20
                ' A ReadOnly column rejects changes to its value once the row belongs to the
                ' table. Its value can still be set on a detached row before Rows.Add, or supplied
                ' by a fill or load that creates the row. Because AllowDBNull is left at its
                ' default of True, a row may also be added with MstTrnID empty.
                Me.columnMstTrnID.ReadOnly = true
                Me.columnMstTrnID.MaxLength = 26
                ' Coupon is the last column, so its ordinal is one less than Columns.Count.
                ' Anything that reads rows by position relies on this order.
                Me.columnCoupon.AllowDBNull = false
            End Sub
            
            ''' <summary>
            ''' Returns a new detached row with this table's schema. It is not yet in Rows and
            ''' triggers no constraint checks until it is added. The cast cannot fail, because
            ''' NewRow builds the row through the NewRowFromBuilder override below. Callers must set
            ''' every non-null column before adding the row.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewpvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelIDRow() As pvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelIDRow
                Return CType(Me.NewRow,pvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelIDRow)
            End Function
            
            ''' <summary>
            ''' The base DataTable calls this for every row it creates, whether through NewRow, a
            ''' fill, Load or an import. Every row held by this table is therefore the typed row
            ''' class. The casts in the New...Row method and in both event overrides depend on this.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New pvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelIDRow(builder)
            End Function
            
            ''' <summary>
            ''' Reports the typed row class to the base DataTable. The base table uses it when it
            ''' needs the row type, for example when creating arrays of rows.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(pvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelIDRow)
            End Function
            
            ''' <summary>
            ''' Runs after a row change has been applied, for each action passed in e.Action, such
            ''' as add, change or delete. The base call comes first, so handlers of the untyped
            ''' RowChanged event run before the typed event.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' The typed event is raised only when at least one handler is attached. Without
                ' one, no typed event-args object is created.
                If (Not (Me.pvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelIDRowChangedEvent) Is Nothing) Then
                    ' e.Row can be cast safely to the typed row because every row in this table is
                    ' created by NewRowFromBuilder. e.Action is passed through unchanged, so
                    ' handlers see the same action as the base event.
                    RaiseEvent pvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelIDRowChanged(Me, New pvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelIDRowChangeEvent(CType(e.Row,pvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelIDRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs before a row change is applied, with the same ordering as OnRowChanged: base
            ''' RowChanging handlers run first, then the typed event. An exception thrown by any
            ''' handler stops the pending add, change or delete, so the row keeps its previous
            ''' state.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                ' As in OnRowChanged, a typed event is created and raised only when at least one
                ' handler is attached.
                If (Not (Me.pvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelIDRowChangingEvent) Is Nothing) Then
                    ' Handlers receive the row as it is about to change, together with the pending
                    ' action. They can inspect the row and throw to reject the change before the
                    ' base table applies it.
                    RaiseEvent pvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelIDRowChanging(Me, New pvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelIDRowChangeEvent(CType(e.Row,pvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelIDRow), e.Action))
                End If
            End Sub
            
        End Class
        
    End Class
    
End Namespace
