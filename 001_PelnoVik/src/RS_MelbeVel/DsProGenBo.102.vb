Option Strict Off
Option Explicit On

Namespace RS_MelbeVel
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class SELDALIX_GenerateEODTransactionDataTable
            Inherits Global.System.Data.TypedTableBase(Of SELDALIX_GenerateEODTransactionRow)
            
            ''' <summary>
            ''' This method builds every column first, then sets the key and the per-column rules.
            ''' It runs while the table is constructed, before any row exists, so changing a rule
            ''' here affects every row the table will ever accept.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Columns get their ordinals in the order they are added: qEventTrxID is 0,
                ' qTrnCode is 1, and so on. ItemArray and LoadDataRow map object arrays by that
                ' position, so inserting or moving a column here shifts every later value.
                Me.columnqEventTrxID = New Global.System.Data.DataColumn("qEventTrxID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                ' Columns.Add attaches the column to this table and gives it the next ordinal. It
                ' throws DuplicateNameException if a column with the same name is already present,
                ' and ArgumentException if the column already belongs to another table. That is
                ' why each column here is created new and named once. Keeping the column in a
                ' field lets the rule lines further down set its properties directly, without
                ' looking it up by name.
                MyBase.Columns.Add(Me.columnqEventTrxID)
                ' The Nothing passed as the third argument means the column has no Expression.
                ' Every column in this table therefore stores its own value and none is computed
                ' from the others. Changing TranPrice on a row, for instance, never updates any
                ' amount column by itself; keeping the columns consistent is up to the code that
                ' fills the row.
                Me.columnqTrnCode = New Global.System.Data.DataColumn("qTrnCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqTrnCode)
                ' MappingType.Element makes DataSet.WriteXml write each value as a child element
                ' of the row element, and makes ReadXml look for it there. Switching one column to
                ' Attribute or Hidden would change the XML shape that any reader of that output
                ' depends on.
                Me.columnqProductType = New Global.System.Data.DataColumn("qProductType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqProductType)
                Me.columnRemarks = New Global.System.Data.DataColumn("Remarks", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRemarks)
                Me.columnqVoucherID = New Global.System.Data.DataColumn("qVoucherID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqVoucherID)
                ' MasterBuyID is capped at 26 characters further down, while qMasterID accepts up
                ' to 100. An identifier copied from qMasterID into MasterBuyID therefore fits only
                ' if it is 26 characters or shorter; a 27-character one is refused on assignment.
                Me.columnMasterBuyID = New Global.System.Data.DataColumn("MasterBuyID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMasterBuyID)
                ' Short columns hold -32,768 to 32,767, so a value such as 40000 fails conversion
                ' when assigned. SettFlag, ReversalFlag, CrossTrade, ContraTrade and RecalcTran
                ' are Short too. CshRollOverFlag and ShortSellStatus are Integer, and
                ' ParcelAveFlag and ZeroRatePriceOK are strings, so flag columns do not share one
                ' type.
                Me.columnqTranMethod = New Global.System.Data.DataColumn("qTranMethod", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqTranMethod)
                ' qFundCode and qAgentCode share the same 15-character cap set further down. A
                ' code of 16 characters is refused by either column.
                Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                ' GetType(Date) is System.DateTime, which stores a time of day as well as the
                ' calendar date. Comparing two of these columns with = compares the times too. A
                ' TradeDate of midnight and a KeyInDate of 10:30 on the same day are therefore not
                ' equal unless both are cut to their Date part first.
                Me.columnTradeDate = New Global.System.Data.DataColumn("TradeDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTradeDate)
                Me.columnValueDate = New Global.System.Data.DataColumn("ValueDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnValueDate)
                Me.columnPayDate = New Global.System.Data.DataColumn("PayDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPayDate)
                Me.columnMaturityDate = New Global.System.Data.DataColumn("MaturityDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMaturityDate)
                Me.columnAccDate = New Global.System.Data.DataColumn("AccDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAccDate)
                Me.columnRevDate = New Global.System.Data.DataColumn("RevDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRevDate)
                ' qCPCode, qBankAccNo, PaymentEntity, ContractNote, CustodianCode, qEvtDeclareID,
                ' DealerKeyInBy and KeyInBy all get the same 20-character cap below.
                Me.columnqCPCode = New Global.System.Data.DataColumn("qCPCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCPCode)
                ' Prices, rates and yields are Double, while money amounts such as WSProfit are
                ' Decimal. Double is binary: 0.1 + 0.2 gives 0.30000000000000004 as Double but
                ' exactly 0.3 as Decimal. Under Option Strict Off, VB converts between the two
                ' silently, so that error can carry into Decimal amounts with no compiler warning.
                Me.columnTranPrice = New Global.System.Data.DataColumn("TranPrice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTranPrice)
                Me.columnfTranRefPrice = New Global.System.Data.DataColumn("fTranRefPrice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnfTranRefPrice)
                Me.columnWSPrice = New Global.System.Data.DataColumn("WSPrice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnWSPrice)
                Me.columnWSYTM = New Global.System.Data.DataColumn("WSYTM", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnWSYTM)
                ' Decimal keeps 28 to 29 significant digits. An amount such as
                ' 12345678901234567890.12 is stored with every digit intact, whereas a Double
                ' holds only about 15 to 17 significant digits and would round it. Values past
                ' about 7.9 × 10^28 do not fit and raise OverflowException on conversion.
                Me.columnWSProfit = New Global.System.Data.DataColumn("WSProfit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnWSProfit)
                Me.columnWSSettledValue = New Global.System.Data.DataColumn("WSSettledValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnWSSettledValue)
                Me.columnSettCurrency = New Global.System.Data.DataColumn("SettCurrency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSettCurrency)
                Me.columnqBankAccNo = New Global.System.Data.DataColumn("qBankAccNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqBankAccNo)
                Me.columnPaymentEntity = New Global.System.Data.DataColumn("PaymentEntity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPaymentEntity)
                Me.columnqStockCode = New Global.System.Data.DataColumn("qStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnStockName = New Global.System.Data.DataColumn("StockName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStockName)
                Me.columnContractNote = New Global.System.Data.DataColumn("ContractNote", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnContractNote)
                ' ExchgRateSF is a Double. In VB, multiplying it by a Decimal amount such as
                ' CostFC yields a Double, not a Decimal. Storing that product back into a Decimal
                ' column converts it again. A Double beyond the Decimal range, or an infinity or
                ' NaN from a zero division, throws OverflowException at that conversion.
                Me.columnExchgRateSF = New Global.System.Data.DataColumn("ExchgRateSF", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExchgRateSF)
                Me.columnTranYTM = New Global.System.Data.DataColumn("TranYTM", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTranYTM)
                Me.columnSellYTM = New Global.System.Data.DataColumn("SellYTM", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSellYTM)
                Me.columnAmortYTM = New Global.System.Data.DataColumn("AmortYTM", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAmortYTM)
                ' UnitFaceValue and CummFV are Decimal, like the cost and proceeds columns that
                ' follow. Arithmetic among them stays in Decimal and keeps exact cents.
                Me.columnUnitFaceValue = New Global.System.Data.DataColumn("UnitFaceValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnitFaceValue)
                Me.columnCummFV = New Global.System.Data.DataColumn("CummFV", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCummFV)
                ' BaseMasterUnits is Decimal rather than Integer, so fractional unit counts such
                ' as 0.1 are stored exactly. Adding 0.1 ten times gives exactly 1.
                Me.columnBaseMasterUnits = New Global.System.Data.DataColumn("BaseMasterUnits", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBaseMasterUnits)
                ' CostSC and CostFC are two independent Decimal columns with no expression linking
                ' them. A row can hold any pair of values, and one is not derived from the other
                ' by the table.
                Me.columnCostSC = New Global.System.Data.DataColumn("CostSC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCostSC)
                Me.columnCostFC = New Global.System.Data.DataColumn("CostFC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCostFC)
                Me.columnCummCost = New Global.System.Data.DataColumn("CummCost", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCummCost)
                Me.columnSCGrossProceed = New Global.System.Data.DataColumn("SCGrossProceed", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSCGrossProceed)
                Me.columnSCTranNetProceed = New Global.System.Data.DataColumn("SCTranNetProceed", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSCTranNetProceed)
                Me.columnSCNetInvAmt = New Global.System.Data.DataColumn("SCNetInvAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSCNetInvAmt)
                Me.columnTranSCControl = New Global.System.Data.DataColumn("TranSCControl", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTranSCControl)
                Me.columnSCNetProceed = New Global.System.Data.DataColumn("SCNetProceed", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSCNetProceed)
                Me.columnTranProceed = New Global.System.Data.DataColumn("TranProceed", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTranProceed)
                Me.columnTranBuyCapital = New Global.System.Data.DataColumn("TranBuyCapital", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTranBuyCapital)
                Me.columnTranIncome = New Global.System.Data.DataColumn("TranIncome", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTranIncome)
                Me.columnTranGains = New Global.System.Data.DataColumn("TranGains", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTranGains)
                Me.columnTranAmortAccre = New Global.System.Data.DataColumn("TranAmortAccre", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTranAmortAccre)
                Me.columnTranPreAcq = New Global.System.Data.DataColumn("TranPreAcq", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTranPreAcq)
                Me.columnTranExpenses = New Global.System.Data.DataColumn("TranExpenses", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTranExpenses)
                Me.columnTranFXGnL = New Global.System.Data.DataColumn("TranFXGnL", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTranFXGnL)
                ' MarriedDeal is a String of at most three characters, not a Short like CrossTrade
                ' or ContraTrade. It is compared as text, so its values must be written as
                ' strings.
                Me.columnMarriedDeal = New Global.System.Data.DataColumn("MarriedDeal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMarriedDeal)
                Me.columnBrokerageFee = New Global.System.Data.DataColumn("BrokerageFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBrokerageFee)
                Me.columnClearingFee = New Global.System.Data.DataColumn("ClearingFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnClearingFee)
                Me.columnStampDuty = New Global.System.Data.DataColumn("StampDuty", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStampDuty)
                Me.columnOtherFee = New Global.System.Data.DataColumn("OtherFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnOtherFee)
                Me.columnVAT = New Global.System.Data.DataColumn("VAT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnVAT)
                Me.columnVATF = New Global.System.Data.DataColumn("VATF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnVATF)
                Me.columnSalesTax = New Global.System.Data.DataColumn("SalesTax", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSalesTax)
                Me.columnTransactionLevy = New Global.System.Data.DataColumn("TransactionLevy", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTransactionLevy)
                Me.columnGSTRevCharge = New Global.System.Data.DataColumn("GSTRevCharge", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGSTRevCharge)
                Me.columnCustodianFeeCC = New Global.System.Data.DataColumn("CustodianFeeCC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCustodianFeeCC)
                Me.columnCustodianFeeFC = New Global.System.Data.DataColumn("CustodianFeeFC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCustodianFeeFC)
                Me.columnCustodianCode = New Global.System.Data.DataColumn("CustodianCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCustodianCode)
                Me.columnCustCurrency = New Global.System.Data.DataColumn("CustCurrency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCustCurrency)
                Me.columnSettFlag = New Global.System.Data.DataColumn("SettFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSettFlag)
                Me.columnReversalFlag = New Global.System.Data.DataColumn("ReversalFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnReversalFlag)
                ' TrialBalanceRef is a String capped at six characters below, the shortest limit
                ' among the non-null string columns apart from the two- and three-character codes.
                Me.columnTrialBalanceRef = New Global.System.Data.DataColumn("TrialBalanceRef", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTrialBalanceRef)
                Me.columnqMasterID = New Global.System.Data.DataColumn("qMasterID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqMasterID)
                Me.columnqEvtDeclareID = New Global.System.Data.DataColumn("qEvtDeclareID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqEvtDeclareID)
                ' PurchaseDate, CapProcDate and ProcessDate are three separate DateTime columns.
                ' Nothing in the table requires them to be in any order relative to each other or
                ' to TradeDate.
                Me.columnPurchaseDate = New Global.System.Data.DataColumn("PurchaseDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPurchaseDate)
                Me.columnCapProcDate = New Global.System.Data.DataColumn("CapProcDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCapProcDate)
                Me.columnProcessDate = New Global.System.Data.DataColumn("ProcessDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnProcessDate)
                Me.columnCrossTrade = New Global.System.Data.DataColumn("CrossTrade", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCrossTrade)
                Me.columnContraTrade = New Global.System.Data.DataColumn("ContraTrade", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnContraTrade)
                Me.columnLCD = New Global.System.Data.DataColumn("LCD", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLCD)
                Me.columnNCD = New Global.System.Data.DataColumn("NCD", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNCD)
                ' ParcelID and SellParcelID share the same 50-character cap below. Any value
                ' accepted in one is accepted in the other.
                Me.columnParcelID = New Global.System.Data.DataColumn("ParcelID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnParcelID)
                Me.columnSellParcelID = New Global.System.Data.DataColumn("SellParcelID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSellParcelID)
                ' Integer columns are 32-bit and hold -2,147,483,648 to 2,147,483,647.
                ' CshRollOverFlag and ShortSellStatus accept values far beyond the Short range of
                ' the other flag columns. A value of 40000 fits here but not in SettFlag.
                Me.columnCshRollOverFlag = New Global.System.Data.DataColumn("CshRollOverFlag", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCshRollOverFlag)
                Me.columnShortSellStatus = New Global.System.Data.DataColumn("ShortSellStatus", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnShortSellStatus)
                Me.columnqInvType = New Global.System.Data.DataColumn("qInvType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqInvType)
                Me.columnCshTrnAccruedValuation = New Global.System.Data.DataColumn("CshTrnAccruedValuation", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCshTrnAccruedValuation)
                ' ParcelAveFlag allows ten characters while ZeroRatePriceOK and ValMethod allow
                ' three. A four-character value is accepted in ParcelAveFlag but refused in the
                ' other two.
                Me.columnParcelAveFlag = New Global.System.Data.DataColumn("ParcelAveFlag", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnParcelAveFlag)
                Me.columnZeroRatePriceOK = New Global.System.Data.DataColumn("ZeroRatePriceOK", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnZeroRatePriceOK)
                Me.columnValMethod = New Global.System.Data.DataColumn("ValMethod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnValMethod)
                Me.columnRecalcTran = New Global.System.Data.DataColumn("RecalcTran", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRecalcTran)
                ' Each rate column here is Double while its matching amount column is Decimal.
                ' UPFrCharRate pairs with UPFrCharAmt and BaseCommRate with BaseCommAmt. In VB,
                ' Double times Decimal yields Double, so an amount computed from a rate picks up
                ' binary rounding before it is stored as Decimal.
                Me.columnUPFrCharRate = New Global.System.Data.DataColumn("UPFrCharRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUPFrCharRate)
                Me.columnUPFrCharAmt = New Global.System.Data.DataColumn("UPFrCharAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUPFrCharAmt)
                Me.columnCpgUpFrAmt = New Global.System.Data.DataColumn("CpgUpFrAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCpgUpFrAmt)
                Me.columnBaseCommRate = New Global.System.Data.DataColumn("BaseCommRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBaseCommRate)
                Me.columnBaseCommAmt = New Global.System.Data.DataColumn("BaseCommAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBaseCommAmt)
                Me.columnCpgCommAmt = New Global.System.Data.DataColumn("CpgCommAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCpgCommAmt)
                Me.columnServiceFee = New Global.System.Data.DataColumn("ServiceFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnServiceFee)
                ' HWM is a Double with no length or range rule. Any finite or infinite Double is
                ' accepted once the column is non-null.
                Me.columnHWM = New Global.System.Data.DataColumn("HWM", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnHWM)
                Me.columnqAgentCode = New Global.System.Data.DataColumn("qAgentCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqAgentCode)
                Me.columnTotalComm = New Global.System.Data.DataColumn("TotalComm", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTotalComm)
                ' Each key-in moment is split into a DateTime column and a String column for who
                ' entered it. DealerKeyInDate pairs with DealerKeyInBy and KeyInDate with KeyInBy,
                ' and all four must be set before Rows.Add.
                Me.columnDealerKeyInDate = New Global.System.Data.DataColumn("DealerKeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDealerKeyInDate)
                Me.columnDealerKeyInBy = New Global.System.Data.DataColumn("DealerKeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDealerKeyInBy)
                Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' The column name is lowercase "branch". Columns("Branch") still finds it, because
                ' DataColumnCollection falls back to a case-insensitive match when there is no
                ' exact one and only one candidate.
                Me.columnbranch = New Global.System.Data.DataColumn("branch", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnbranch)
                Me.columnFundCurrency = New Global.System.Data.DataColumn("FundCurrency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundCurrency)
                Me.columnStockCurrency = New Global.System.Data.DataColumn("StockCurrency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStockCurrency)
                ' DenomPrice is added last, so it is the 104th column at ordinal 103. An ItemArray
                ' for this table needs 104 entries in the order of the Add calls above.
                Me.columnDenomPrice = New Global.System.Data.DataColumn("DenomPrice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDenomPrice)
                ' This key constraint must come after qEventTrxID has been added to Columns,
                ' because a constraint on a column outside the table throws. Passing True makes
                ' qEventTrxID the table's PrimaryKey, so Rows.Find looks rows up by it. A second
                ' row with the same ID raises ConstraintException. When DataSet.EnforceConstraints
                ' is False, that check waits until it is switched back on.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqEventTrxID}, true))
                ' Every column below set to AllowDBNull = false has no default value, so a row
                ' from NewSELDALIX_GenerateEODTransactionRow holds DBNull in each of them. Rows.Add
                ' throws NoNullAllowedException until all of them are set. Only Remarks,
                ' StockName, branch, FundCurrency, StockCurrency and DenomPrice may stay DBNull.
                Me.columnqEventTrxID.AllowDBNull = false
                ' Together with AllowDBNull = false on the line above, this gives every row a
                ' distinct, non-null qEventTrxID, which is what the primary key set by the
                ' constraint requires.
                Me.columnqEventTrxID.Unique = true
                ' MaxLength is enforced when a value is assigned. A 20-character ID is rejected
                ' with ArgumentException, not cut down to 19.
                Me.columnqEventTrxID.MaxLength = 19
                ' qTrnCode, like every column marked non-null, accepts any value except DBNull.
                ' The rule decides only whether the column may be left unset.
                Me.columnqTrnCode.AllowDBNull = false
                ' qTrnCode takes at most two characters and qProductType at most three, so a
                ' three-letter value is rejected in qTrnCode but accepted in qProductType.
                Me.columnqTrnCode.MaxLength = 2
                Me.columnqProductType.AllowDBNull = false
                Me.columnqProductType.MaxLength = 3
                ' Remarks, StockName and DenomPrice are ReadOnly but may be DBNull, so a row can
                ' be added without them. Code that edits a row must not assign them, since the row
                ' rejects writes to a read-only column with ReadOnlyException.
                Me.columnRemarks.ReadOnly = true
                ' 2147483647 is Int32.MaxValue, so Remarks has no practical length limit, unlike
                ' every other string column here.
                Me.columnRemarks.MaxLength = 2147483647
                ' qVoucherID and qMasterID both allow up to 100 characters, the longest limit in
                ' this table after Remarks.
                Me.columnqVoucherID.AllowDBNull = false
                Me.columnqVoucherID.MaxLength = 100
                Me.columnMasterBuyID.AllowDBNull = false
                Me.columnMasterBuyID.MaxLength = 26
                ' qTranMethod is a non-null Short, so zero is an acceptable value. Only DBNull is
                ' refused.
                Me.columnqTranMethod.AllowDBNull = false
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.MaxLength = 15
                ' Every Date column in this table is non-null. A trade with no maturity, reversal
                ' or coupon date must still carry some date value in those columns before the row
                ' can be added.
                Me.columnTradeDate.AllowDBNull = false
                Me.columnValueDate.AllowDBNull = false
                Me.columnPayDate.AllowDBNull = false
                Me.columnMaturityDate.AllowDBNull = false
                Me.columnAccDate.AllowDBNull = false
                Me.columnRevDate.AllowDBNull = false
                Me.columnqCPCode.AllowDBNull = false
                Me.columnqCPCode.MaxLength = 20
                ' AllowDBNull = false refuses DBNull but not zero. A price, rate or fee of 0 is a
                ' valid value, so a trade with no stamp duty or brokerage stores 0 in those
                ' columns rather than leaving them empty.
                Me.columnTranPrice.AllowDBNull = false
                Me.columnfTranRefPrice.AllowDBNull = false
                Me.columnWSPrice.AllowDBNull = false
                Me.columnWSYTM.AllowDBNull = false
                Me.columnWSProfit.AllowDBNull = false
                Me.columnWSSettledValue.AllowDBNull = false
                Me.columnSettCurrency.AllowDBNull = false
                ' SettCurrency, CustCurrency, FundCurrency and StockCurrency all take at most
                ' three characters, so a longer currency code is rejected on assignment.
                Me.columnSettCurrency.MaxLength = 3
                Me.columnqBankAccNo.AllowDBNull = false
                Me.columnqBankAccNo.MaxLength = 20
                Me.columnPaymentEntity.AllowDBNull = false
                Me.columnPaymentEntity.MaxLength = 20
                Me.columnqStockCode.AllowDBNull = false
                Me.columnqStockCode.MaxLength = 50
                ' StockName is read-only and nullable, like Remarks. Unlike Remarks, it has a
                ' 200-character cap, so a longer name is still refused where the value is set.
                Me.columnStockName.ReadOnly = true
                Me.columnStockName.MaxLength = 200
                ' ContractNote must be set and may hold at most 20 characters. A 21-character note
                ' raises ArgumentException on assignment.
                Me.columnContractNote.AllowDBNull = false
                Me.columnContractNote.MaxLength = 20
                Me.columnExchgRateSF.AllowDBNull = false
                Me.columnTranYTM.AllowDBNull = false
                Me.columnSellYTM.AllowDBNull = false
                Me.columnAmortYTM.AllowDBNull = false
                Me.columnUnitFaceValue.AllowDBNull = false
                Me.columnCummFV.AllowDBNull = false
                Me.columnBaseMasterUnits.AllowDBNull = false
                Me.columnCostSC.AllowDBNull = false
                Me.columnCostFC.AllowDBNull = false
                Me.columnCummCost.AllowDBNull = false
                Me.columnSCGrossProceed.AllowDBNull = false
                Me.columnSCTranNetProceed.AllowDBNull = false
                Me.columnSCNetInvAmt.AllowDBNull = false
                Me.columnTranSCControl.AllowDBNull = false
                Me.columnSCNetProceed.AllowDBNull = false
                Me.columnTranProceed.AllowDBNull = false
                Me.columnTranBuyCapital.AllowDBNull = false
                Me.columnTranIncome.AllowDBNull = false
                Me.columnTranGains.AllowDBNull = false
                Me.columnTranAmortAccre.AllowDBNull = false
                Me.columnTranPreAcq.AllowDBNull = false
                Me.columnTranExpenses.AllowDBNull = false
                Me.columnTranFXGnL.AllowDBNull = false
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
                Me.columnCustCurrency.AllowDBNull = false
                Me.columnCustCurrency.MaxLength = 3
                Me.columnSettFlag.AllowDBNull = false
                Me.columnReversalFlag.AllowDBNull = false
                ' With a six-character cap, a reference such as ABC123 fits, while ABC1234 is
                ' refused on assignment.
                Me.columnTrialBalanceRef.AllowDBNull = false
                Me.columnTrialBalanceRef.MaxLength = 6
                ' qMasterID allows 100 characters, nearly four times the 26 allowed for
                ' MasterBuyID above.
                Me.columnqMasterID.AllowDBNull = false
                Me.columnqMasterID.MaxLength = 100
                Me.columnqEvtDeclareID.AllowDBNull = false
                Me.columnqEvtDeclareID.MaxLength = 20
                Me.columnPurchaseDate.AllowDBNull = false
                Me.columnCapProcDate.AllowDBNull = false
                Me.columnProcessDate.AllowDBNull = false
                Me.columnCrossTrade.AllowDBNull = false
                Me.columnContraTrade.AllowDBNull = false
                Me.columnLCD.AllowDBNull = false
                Me.columnNCD.AllowDBNull = false
                ' Both parcel ID columns must be set before Rows.Add, even for a row that involves
                ' only one of them.
                Me.columnParcelID.AllowDBNull = false
                Me.columnParcelID.MaxLength = 50
                Me.columnSellParcelID.AllowDBNull = false
                Me.columnSellParcelID.MaxLength = 50
                Me.columnCshRollOverFlag.AllowDBNull = false
                Me.columnShortSellStatus.AllowDBNull = false
                ' qInvType is capped at ten characters, the same as ParcelAveFlag.
                Me.columnqInvType.AllowDBNull = false
                Me.columnqInvType.MaxLength = 10
                Me.columnCshTrnAccruedValuation.AllowDBNull = false
                ' ParcelAveFlag is a non-null String, so it needs a text value on every row before
                ' Rows.Add. No Boolean-style default is supplied.
                Me.columnParcelAveFlag.AllowDBNull = false
                Me.columnParcelAveFlag.MaxLength = 10
                Me.columnZeroRatePriceOK.AllowDBNull = false
                Me.columnZeroRatePriceOK.MaxLength = 3
                Me.columnValMethod.AllowDBNull = false
                Me.columnValMethod.MaxLength = 3
                Me.columnRecalcTran.AllowDBNull = false
                Me.columnUPFrCharRate.AllowDBNull = false
                Me.columnUPFrCharAmt.AllowDBNull = false
                Me.columnCpgUpFrAmt.AllowDBNull = false
                Me.columnBaseCommRate.AllowDBNull = false
                Me.columnBaseCommAmt.AllowDBNull = false
                Me.columnCpgCommAmt.AllowDBNull = false
                Me.columnServiceFee.AllowDBNull = false
                Me.columnHWM.AllowDBNull = false
                ' qAgentCode must be set on every row and takes at most 15 characters.
                Me.columnqAgentCode.AllowDBNull = false
                Me.columnqAgentCode.MaxLength = 15
                Me.columnTotalComm.AllowDBNull = false
                Me.columnDealerKeyInDate.AllowDBNull = false
                Me.columnDealerKeyInBy.AllowDBNull = false
                Me.columnDealerKeyInBy.MaxLength = 20
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 20
                ' branch has no AllowDBNull line, so it keeps the default of True and may stay
                ' DBNull. Once it is given a string, the 50-character cap still applies.
                Me.columnbranch.MaxLength = 50
                ' FundCurrency and StockCurrency are nullable but, like the other currency
                ' columns, refuse a string longer than three characters.
                Me.columnFundCurrency.MaxLength = 3
                Me.columnStockCurrency.MaxLength = 3
                ' DenomPrice is a Double, so it gets no MaxLength, and setting one on a non-string
                ' column would throw. Read-only and nullable, it can stay DBNull on rows built in
                ' code.
                Me.columnDenomPrice.ReadOnly = true
            End Sub
            
            ''' <summary>
            ''' A row from this method is Detached: Rows.Find cannot see it, and the primary key is
            ''' not checked until Rows.Add. Typical use is to call this, set every non-null column
            ''' on the row, then pass it to Rows.Add.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewSELDALIX_GenerateEODTransactionRow() As SELDALIX_GenerateEODTransactionRow
                ' NewRow returns a detached row. It is not in Rows and raises no row events until
                ' it is passed to Rows.Add. The cast holds only because NewRowFromBuilder returns
                ' this row type.
                Return CType(Me.NewRow,SELDALIX_GenerateEODTransactionRow)
            End Function
            
            ''' <summary>
            ''' The builder is supplied by the base DataTable whenever it needs a new row object. It
            ''' is passed unchanged to the row constructor, and no column values are set here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' Every row this table creates, whether through NewRow or while loading, comes
                ' from this factory. It must return SELDALIX_GenerateEODTransactionRow, or the
                ' casts in NewSELDALIX_GenerateEODTransactionRow and in the event overrides below
                ' throw InvalidCastException.
                Return New SELDALIX_GenerateEODTransactionRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' This must name the same type that NewRowFromBuilder builds, because the base
                ' class relies on it to type the row arrays it creates.
                Return GetType(SELDALIX_GenerateEODTransactionRow)
            End Function
            
            ''' <summary>
            ''' e.Action tells handlers why the event fired. It is Add on Rows.Add, Change on an
            ''' edit, Commit on AcceptChanges and Rollback on RejectChanges, so RowChanged also
            ''' fires when changes are accepted, not only when values are edited.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base call runs first, so handlers on the plain DataTable.RowChanged event
                ' run before the typed event. The cast cannot fail, because every row in this
                ' table comes from NewRowFromBuilder.
                MyBase.OnRowChanged(e)
                ' The typed args are built from the cast row and the unchanged e.Action, so
                ' handlers of the typed event get the row in its typed form without casting it
                ' themselves.
                RaiseEvent SELDALIX_GenerateEODTransactionRowChanged(Me, New SELDALIX_GenerateEODTransactionRowChangeEvent(CType(e.Row,SELDALIX_GenerateEODTransactionRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' The typed RowChanging event is raised after the base one. A handler of the base
            ''' DataTable.RowChanging event that throws stops the change before the typed handlers
            ''' run.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' RowChanging fires before the new values are committed. An exception thrown from
                ' a handler here aborts the change.
                MyBase.OnRowChanging(e)
                ' The typed event receives the same Action as the base event, so a handler can
                ' tell an Add from a Change before the row is committed.
                RaiseEvent SELDALIX_GenerateEODTransactionRowChanging(Me, New SELDALIX_GenerateEODTransactionRowChangeEvent(CType(e.Row,SELDALIX_GenerateEODTransactionRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' RowDeleted fires after the row's RowState has become Deleted, or after the row has
            ''' left the table when it had just been added.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' By the time RowDeleted fires, the row's current values are gone. Reading a
                ' column of e.Row without asking for DataRowVersion.Original throws
                ' DeletedRowInaccessibleException.
                MyBase.OnRowDeleted(e)
                ' Handlers reading e.Row here should ask for DataRowVersion.Original, which exists
                ' only for a row that had been accepted before it was deleted.
                RaiseEvent SELDALIX_GenerateEODTransactionRowDeleted(Me, New SELDALIX_GenerateEODTransactionRowChangeEvent(CType(e.Row,SELDALIX_GenerateEODTransactionRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' RowDeleting fires before the row's state changes, so Rows.Find can still locate the
            ''' row by qEventTrxID inside a handler.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' During RowDeleting the row's values can still be read, so handlers that need
                ' them should read them here rather than in RowDeleted.
                MyBase.OnRowDeleting(e)
                ' Action is Delete for both deleting events, whether the delete came from
                ' DataRow.Delete or from RemoveSELDALIX_GenerateEODTransactionRow.
                RaiseEvent SELDALIX_GenerateEODTransactionRowDeleting(Me, New SELDALIX_GenerateEODTransactionRowChangeEvent(CType(e.Row,SELDALIX_GenerateEODTransactionRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Rows in the table are removed outright rather than marked for deletion.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveSELDALIX_GenerateEODTransactionRow(ByVal row As SELDALIX_GenerateEODTransactionRow)
                ' Rows.Remove is Delete followed by AcceptChanges. The Deleting and Deleted events
                ' above still fire, but the row leaves the table with no pending change, so a
                ' later adapter Update sends no delete for it. The row passed in must belong to
                ' this table.
                Me.Rows.Remove(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
