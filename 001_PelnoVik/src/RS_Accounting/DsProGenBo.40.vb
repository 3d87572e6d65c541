' Builds the schema of a typed DataTable nested inside the DsProGenBo DataSet, whose rows are
' keyed by qEventTrxID. InitClass adds the columns in a fixed order, makes qEventTrxID the primary
' key, and then sets which columns reject DBNull and how long each string may be. Callers get a
' typed row from Newv_LorvoVexPositionTrnRow, fill every required column, and then add the row to
' Rows. The overridden change and delete hooks pass each DataTable notification on as a typed
' event after the base handlers run. Removev_LorvoVexPositionTrnRow drops rows outright.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Namespace RS_Accounting
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class v_LorvoVexPositionTrnDataTable
            Inherits TypedTableBase(Of v_LorvoVexPositionTrnRow)
            
            ''' <summary>
            ''' Builds the whole column set in three phases: it creates and adds each column,
            ''' declares the key constraint, and then sets the null and length rules. The columns
            ''' must already belong to the table before Constraint1 can reference qEventTrxID. The
            ''' sub is private, so only this class can run it. Running it a second time on the same
            ''' table would fail, because Columns.Add rejects a repeated column name with
            ''' DuplicateNameException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass() 
                ' Ordinals follow the order of these Add calls: qEventTrxID is 0, qTrnCode is 1,
                ' and so on. ItemArray positions and any index-based column access depend on this
                ' order, and inserting a column in the middle shifts every later ordinal. Loading
                ' through a data reader or adapter matches columns by name, so reordering alone
                ' doesn't change what gets filled. MappingType.Element makes each column a child
                ' element when the table is written as XML.
                Me.columnqEventTrxID = New DataColumn("qEventTrxID", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqEventTrxID)
                Me.columnqTrnCode = New DataColumn("qTrnCode", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqTrnCode)
                Me.columnqProductType = New DataColumn("qProductType", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqProductType)
                ' SettleID, SettleGroup and MasterBuyID carry no key or relation in this table.
                ' Only qEventTrxID is declared unique, so repeated values in these columns are
                ' accepted.
                Me.columnSettleID = New DataColumn("SettleID", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSettleID)
                Me.columnSettleGroup = New DataColumn("SettleGroup", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSettleGroup)
                Me.columnMasterBuyID = New DataColumn("MasterBuyID", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMasterBuyID)
                ' qTranMethod is the first of several Int16 columns. A value outside -32768 to
                ' 32767 can't be stored, so assigning 40000 is rejected with an ArgumentException
                ' rather than truncated.
                Me.columnqTranMethod = New DataColumn("qTranMethod", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqTranMethod)
                Me.columnqFundCode = New DataColumn("qFundCode", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnqCDSAcc = New DataColumn("qCDSAcc", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCDSAcc)
                ' TradeDate through AccDate are all made non-null below. A new row starts with
                ' DBNull in every column, because none of these columns has a default, so each of
                ' these dates must be set before the row can be added.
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
                ' TranPrice, fTranRefPrice, ExchgRateSF and TranYTM are Double, while the money
                ' columns that follow are Decimal. In VB an expression mixing a Double with a
                ' Decimal is evaluated as Double, so TranPrice times CostSC produces a Double.
                ' With Option Strict Off, storing that result back into a Decimal column converts
                ' silently and carries any binary rounding along.
                Me.columnTranPrice = New DataColumn("TranPrice", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTranPrice)
                Me.columnfTranRefPrice = New DataColumn("fTranRefPrice", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnfTranRefPrice)
                ' SettCurrency is capped at three characters below, as are CustCurrency,
                ' StockCurrency and FundCurrency, so any code longer than three characters is
                ' refused when assigned.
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
                ' UnitFaceValue, CummFV and the cost columns are Decimal, which keeps base-ten
                ' amounts exact. Aggregates such as Compute("Sum(CostSC)", "") on this table also
                ' come back as Decimal.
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
                ' From here the amounts come in pairs: a Decimal amount, such as SCNetProceed or
                ' TranProceed, is followed by a String column with an Acc prefix that is capped at
                ' 30 characters below. Both halves of every pair are made required, so a row can't
                ' carry an amount without its companion string, or the reverse.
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
                ' MarriedDeal is stored as a String of at most three characters, unlike the Int16
                ' flag columns, so comparisons against it work on text rather than numbers.
                Me.columnMarriedDeal = New DataColumn("MarriedDeal", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMarriedDeal)
                ' BrokerageFee through CustodianFeeFC are required Decimal amounts with no Acc
                ' companion. A row with no fee still needs an explicit 0 in each of them.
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
                ' CustDebitGL and CustCreditGL are separate required 30-character strings. Nothing
                ' in this table checks that they differ, or that CustSettleID relates to SettleID.
                Me.columnCustDebitGL = New DataColumn("CustDebitGL", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCustDebitGL)
                Me.columnCustCreditGL = New DataColumn("CustCreditGL", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCustCreditGL)
                Me.columnCustSettleID = New DataColumn("CustSettleID", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCustSettleID)
                Me.columnCustCurrency = New DataColumn("CustCurrency", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCustCurrency)
                ' SettFlag and ReversalFlag are required Int16 values, so a row must carry a
                ' number in each of them. The table places no range rule on them beyond the Int16
                ' limits.
                Me.columnSettFlag = New DataColumn("SettFlag", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSettFlag)
                Me.columnReversalFlag = New DataColumn("ReversalFlag", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnReversalFlag)
                Me.columnTrialBalanceRef = New DataColumn("TrialBalanceRef", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTrialBalanceRef)
                ' CapProcDate, ProcessDate, DealerKeyInDate and KeyInDate are required dates.
                ' DealerKeyInBy and KeyInBy, the strings next to them, are required too and
                ' limited to 20 characters.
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
                ' FundName through qManagerCode receive no AllowDBNull setting below, so they keep
                ' the default of accepting DBNull. Code reading them has to test for DBNull before
                ' converting the value.
                Me.columnFundName = New DataColumn("FundName", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundName)
                Me.columnStockCurrency = New DataColumn("StockCurrency", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStockCurrency)
                Me.columnStockName = New DataColumn("StockName", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStockName)
                ' PlaceFlag and UTFlag are Int16 like SettFlag and ReversalFlag, but they may hold
                ' DBNull, so a missing value and 0 are distinct states here.
                Me.columnPlaceFlag = New DataColumn("PlaceFlag", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPlaceFlag)
                Me.columnUTFlag = New DataColumn("UTFlag", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUTFlag)
                Me.columnFundCurrency = New DataColumn("FundCurrency", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundCurrency)
                ' SettleTrnAccDt is the only DateTime column left nullable; every other date
                ' column in the table is required.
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
                ' PurchaseDate sits among nullable descriptive columns but is made required below,
                ' so it must be set on every row before Rows.Add.
                Me.columnPurchaseDate = New DataColumn("PurchaseDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPurchaseDate)
                ' qKLSESector is a nullable Int16, and KLSESectorName, added at the end, is a
                ' separate nullable string of up to 150 characters. The table enforces no link
                ' between the two.
                Me.columnqKLSESector = New DataColumn("qKLSESector", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqKLSESector)
                Me.columnCshTypeDesc = New DataColumn("CshTypeDesc", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCshTypeDesc)
                ' RevDate is required below whatever ReversalFlag holds; the table ties the two
                ' columns together in no way.
                Me.columnRevDate = New DataColumn("RevDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRevDate)
                Me.columnqIssuerCode = New DataColumn("qIssuerCode", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqIssuerCode)
                ' CrossTrade is required, while ListedFlag is not. StockCycle, the only Int32
                ' column in the table, is also nullable.
                Me.columnCrossTrade = New DataColumn("CrossTrade", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCrossTrade)
                Me.columnListedFlag = New DataColumn("ListedFlag", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnListedFlag)
                Me.columnStockCycle = New DataColumn("StockCycle", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStockCycle)
                ' TranSCControl with AccSCControl, and later TranPreAcq with AccPreAcq, repeat the
                ' amount-and-string pairing seen earlier, with both halves required.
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
                ' VAT and GSTRevCharge are required Decimals, so a row with no tax still needs an
                ' explicit 0 rather than DBNull.
                Me.columnVAT = New DataColumn("VAT", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnVAT)
                Me.columnGSTRevCharge = New DataColumn("GSTRevCharge", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGSTRevCharge)
                Me.columnKLSESectorName = New DataColumn("KLSESectorName", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKLSESectorName)
                Me.columnInternalSectorName = New DataColumn("InternalSectorName", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnInternalSectorName)
                ' The third argument makes Constraint1 the primary key, so PrimaryKey becomes
                ' qEventTrxID and Rows.Find can look rows up by it. While constraints are
                ' enforced, adding or editing a row so that two rows share a qEventTrxID throws
                ' ConstraintException. Merge and LoadDataRow use the key to update an existing row
                ' instead of appending a second one with the same id.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqEventTrxID}, true))
                ' A primary-key column already rejects DBNull and already reports Unique as true,
                ' so these two lines restate what Constraint1 set up rather than adding a second
                ' constraint.
                Me.columnqEventTrxID.AllowDBNull = false
                Me.columnqEventTrxID.Unique = true
                ' Lengths count characters. A 20-character value for qEventTrxID exceeds the 19
                ' allowed and is rejected with an ArgumentException at assignment; it is not
                ' truncated.
                Me.columnqEventTrxID.MaxLength = 19
                Me.columnqTrnCode.AllowDBNull = false
                ' qTrnCode allows two characters and qProductType three, so AB fits qTrnCode but
                ' ABC is refused there, while ABC still fits qProductType.
                Me.columnqTrnCode.MaxLength = 2
                Me.columnqProductType.AllowDBNull = false
                Me.columnqProductType.MaxLength = 3
                Me.columnSettleID.AllowDBNull = false
                Me.columnSettleID.MaxLength = 19
                Me.columnSettleGroup.AllowDBNull = false
                Me.columnSettleGroup.MaxLength = 50
                Me.columnMasterBuyID.AllowDBNull = false
                Me.columnMasterBuyID.MaxLength = 26
                ' qTranMethod gets no MaxLength, because that property applies only to string
                ' columns. The same holds for every numeric and date column in this list.
                Me.columnqTranMethod.AllowDBNull = false
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.MaxLength = 15
                Me.columnqCDSAcc.AllowDBNull = false
                Me.columnqCDSAcc.MaxLength = 19
                ' These date columns get only a null rule. Any DateTime value, including
                ' DateTime.MinValue, passes it, so the table itself can't tell a placeholder date
                ' from a real one.
                Me.columnTradeDate.AllowDBNull = false
                Me.columnValueDate.AllowDBNull = false
                Me.columnPayDate.AllowDBNull = false
                Me.columnMaturityDate.AllowDBNull = false
                Me.columnAccDate.AllowDBNull = false
                Me.columnqAssetAccType.AllowDBNull = false
                Me.columnqAssetAccType.MaxLength = 3
                Me.columnqCPCode.AllowDBNull = false
                Me.columnqCPCode.MaxLength = 20
                ' Required numeric columns still accept 0, so a required amount may be zero but
                ' never missing.
                Me.columnTranPrice.AllowDBNull = false
                Me.columnfTranRefPrice.AllowDBNull = false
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
                ' Each Acc string is capped at 30 characters, the same limit used for CustDebitGL,
                ' CustCreditGL, AccSCControl and AccPreAcq below.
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
                Me.columnCustSettleID.AllowDBNull = false
                Me.columnCustSettleID.MaxLength = 19
                Me.columnCustCurrency.AllowDBNull = false
                Me.columnCustCurrency.MaxLength = 3
                Me.columnSettFlag.AllowDBNull = false
                Me.columnReversalFlag.AllowDBNull = false
                ' TrialBalanceRef allows only six characters, so a seven-character reference is
                ' rejected when assigned.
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
                ' FundName, StockName, Description and CPName have the widest limits in the table
                ' (350, 200, 500 and 150); like the other strings, a value over its limit is
                ' refused rather than shortened.
                Me.columnFundName.MaxLength = 350
                Me.columnStockCurrency.MaxLength = 3
                Me.columnStockName.MaxLength = 200
                Me.columnFundCurrency.MaxLength = 3
                Me.columnDescription.MaxLength = 500
                Me.columnCPName.MaxLength = 150
                Me.columnqCountry.MaxLength = 2
                Me.columnqAssetClass.MaxLength = 10
                Me.columnqManagerCode.MaxLength = 15
                ' PurchaseDate breaks the run of nullable columns. From here the required entries
                ' are PurchaseDate, RevDate, CrossTrade, the SCControl and PreAcq pairs,
                ' qBankAccNo, VAT and GSTRevCharge.
                Me.columnPurchaseDate.AllowDBNull = false
                Me.columnCshTypeDesc.MaxLength = 50
                Me.columnRevDate.AllowDBNull = false
                Me.columnqIssuerCode.MaxLength = 20
                Me.columnCrossTrade.AllowDBNull = false
                Me.columnTranSCControl.AllowDBNull = false
                Me.columnAccSCControl.AllowDBNull = false
                Me.columnAccSCControl.MaxLength = 30
                ' qBankAccNo is a required string of at most 20 characters. It is kept as text, so
                ' leading zeros survive.
                Me.columnqBankAccNo.AllowDBNull = false
                Me.columnqBankAccNo.MaxLength = 20
                Me.columnTranPreAcq.AllowDBNull = false
                Me.columnAccPreAcq.AllowDBNull = false
                Me.columnAccPreAcq.MaxLength = 30
                Me.columnVAT.AllowDBNull = false
                Me.columnGSTRevCharge.AllowDBNull = false
                ' KLSESectorName and InternalSectorName end the schema. A new column appended
                ' after them needs its own Columns.Add above and its own rule lines here, and
                ' placing it last keeps every existing ordinal unchanged.
                Me.columnKLSESectorName.MaxLength = 150
                Me.columnInternalSectorName.MaxLength = 150
            End Sub
            
            ''' <summary>
            ''' Creates a detached row with this table's schema but doesn't add it to Rows. Every
            ''' column starts as DBNull, so the caller must set each required column before calling
            ''' Rows.Add, or Rows.Add throws NoNullAllowedException. A detached row raises none of
            ''' the change events below until it is added.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newv_LorvoVexPositionTrnRow() As v_LorvoVexPositionTrnRow
                Return CType(Me.NewRow,v_LorvoVexPositionTrnRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' The table calls this for every row it creates, including rows loaded by Fill,
                ' Load or Merge, so every row in the table is of this type. The casts in
                ' Newv_LorvoVexPositionTrnRow and in the event overrides rely on that.
                Return New v_LorvoVexPositionTrnRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base DataTable which row class this table holds, so the row arrays it
            ''' builds internally, such as the results of Select, can be cast to this row type. It
            ''' must agree with the type that NewRowFromBuilder returns.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(v_LorvoVexPositionTrnRow)
            End Function
            
            ''' <summary>
            ''' The base runs first, so handlers on the plain DataTable RowChanged event see the
            ''' change before the typed v_LorvoVexPositionTrnRowChanged handlers. e.Action tells
            ''' which operation happened: Add after Rows.Add, Change after EndEdit or a direct
            ''' column assignment, and Commit after AcceptChanges.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs) 
                MyBase.OnRowChanged(e)
                ' The event's backing field is tested so that the typed event-args object is
                ' allocated only when there is a subscriber; RaiseEvent on its own already does
                ' nothing without one.
                If (Not (Me.v_LorvoVexPositionTrnRowChangedEvent) Is Nothing) Then
                    RaiseEvent v_LorvoVexPositionTrnRowChanged(Me, New v_LorvoVexPositionTrnRowChangeEvent(CType(e.Row,v_LorvoVexPositionTrnRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised before new values take effect. An exception thrown by any handler, base or
            ''' typed, propagates out of the assignment or Rows.Add and the change isn't applied,
            ''' which makes this the place for per-row validation.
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
            ''' Once this runs the row is in the Deleted state, so handlers must read its columns
            ''' with DataRowVersion.Original. Reading the current version throws
            ''' DeletedRowInaccessibleException.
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
            ''' The row still holds its current values here, so handlers can read it normally. An
            ''' exception thrown from a handler stops the delete.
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
            ''' Rows.Remove deletes the row and accepts that deletion at once, so the table keeps no
            ''' Deleted row for a data adapter's Update to send; call Delete on the row instead when
            ''' the removal must reach the database. The Deleting and Deleted events above still
            ''' fire. Passing Nothing, or a row from another table, raises an exception.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removev_LorvoVexPositionTrnRow(ByVal row As v_LorvoVexPositionTrnRow) 
                Me.Rows.Remove(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
