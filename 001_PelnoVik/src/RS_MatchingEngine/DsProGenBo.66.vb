' Defines the schema and row handling for one typed table nested in the DsProGenBo dataset.
' InitClass adds 95 typed columns in a fixed order, then adds a primary key on qEventTrxID,
' non-null rules and string length caps. Every row the table creates is a
' v_LorvoVexPositionTrnRow, so the row factory, the four event overrides and the remove helper can
' all cast to that type without checks. Each event override runs the base DataTable handling first
' and only then raises its typed event. As a result, untyped subscribers such as RowChanged
' handlers always see a change before typed ones do.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_MatchingEngine
    
    Partial Public Class DsProGenBo
        Inherits System.Data.DataSet
        
        Partial Public Class v_LorvoVexPositionTrnDataTable
            Inherits System.Data.TypedTableBase(Of v_LorvoVexPositionTrnRow)
            
            ''' <summary>
            ''' Builds the schema in two passes. First every column is created and appended, which
            ''' fixes its ordinal; then keys and per-column rules are set on the finished list. Rows
            ''' made afterwards get one slot per column, 95 in all. Adding, removing or reordering a
            ''' column here shifts the ordinal of every later column and breaks code that reads rows
            ''' by index or through ItemArray.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Ordinals follow the order of the Columns.Add calls: qEventTrxID is 0 and
                ' qTrnCode is 1, so ItemArray(6) is qTranMethod and ItemArray(94) is
                ' InternalSectorName. MappingType.Element makes each column an XML child element
                ' when the dataset is written with WriteXml or read with ReadXml.
                Me.columnqEventTrxID = New System.Data.DataColumn("qEventTrxID", GetType(String), Nothing, System.Data.MappingType.Element)
                ' Columns.Add raises DuplicateNameException if a column with the same name is
                ' already in the table, so every name in this list must stay distinct.
                MyBase.Columns.Add(Me.columnqEventTrxID)
                Me.columnqTrnCode = New System.Data.DataColumn("qTrnCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqTrnCode)
                Me.columnqProductType = New System.Data.DataColumn("qProductType", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqProductType)
                Me.columnSettleID = New System.Data.DataColumn("SettleID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSettleID)
                Me.columnSettleGroup = New System.Data.DataColumn("SettleGroup", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSettleGroup)
                Me.columnMasterBuyID = New System.Data.DataColumn("MasterBuyID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMasterBuyID)
                ' qTranMethod is stored as Short, so only values from -32768 to 32767 can be held.
                ' With no DefaultValue and AllowDBNull set to false below, a new row must have it
                ' assigned before it can be added.
                Me.columnqTranMethod = New System.Data.DataColumn("qTranMethod", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqTranMethod)
                Me.columnqFundCode = New System.Data.DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnqCDSAcc = New System.Data.DataColumn("qCDSAcc", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCDSAcc)
                ' The five dates from TradeDate to AccDate are all required below. An unassigned
                ' Date column holds DBNull rather than a date, so leaving any of them unset makes
                ' Rows.Add fail.
                Me.columnTradeDate = New System.Data.DataColumn("TradeDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTradeDate)
                Me.columnValueDate = New System.Data.DataColumn("ValueDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnValueDate)
                Me.columnPayDate = New System.Data.DataColumn("PayDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPayDate)
                Me.columnMaturityDate = New System.Data.DataColumn("MaturityDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMaturityDate)
                Me.columnAccDate = New System.Data.DataColumn("AccDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAccDate)
                Me.columnqAssetAccType = New System.Data.DataColumn("qAssetAccType", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqAssetAccType)
                Me.columnqCPCode = New System.Data.DataColumn("qCPCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCPCode)
                ' TranPrice, fTranRefPrice, ExchgRateSF and TranYTM use Double, while the money
                ' amounts that follow use Decimal. In VB, an expression mixing a Double with a
                ' Decimal yields a Double, so results built from both groups lose Decimal's exact
                ' base-10 precision unless converted back.
                Me.columnTranPrice = New System.Data.DataColumn("TranPrice", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTranPrice)
                Me.columnfTranRefPrice = New System.Data.DataColumn("fTranRefPrice", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnfTranRefPrice)
                Me.columnSettCurrency = New System.Data.DataColumn("SettCurrency", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSettCurrency)
                Me.columnPaymentEntity = New System.Data.DataColumn("PaymentEntity", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPaymentEntity)
                Me.columnqStockCode = New System.Data.DataColumn("qStockCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnContractNote = New System.Data.DataColumn("ContractNote", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnContractNote)
                Me.columnExchgRateSF = New System.Data.DataColumn("ExchgRateSF", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExchgRateSF)
                Me.columnTranYTM = New System.Data.DataColumn("TranYTM", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTranYTM)
                ' From UnitFaceValue onward the amounts are Decimal, which keeps base-10 values
                ' exact. For example, 0.1 plus 0.2 as Decimal is exactly 0.3, whereas the same sum
                ' in Double is not.
                Me.columnUnitFaceValue = New System.Data.DataColumn("UnitFaceValue", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnitFaceValue)
                Me.columnCummFV = New System.Data.DataColumn("CummFV", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCummFV)
                Me.columnCostSC = New System.Data.DataColumn("CostSC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCostSC)
                Me.columnCostFC = New System.Data.DataColumn("CostFC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCostFC)
                Me.columnCummCost = New System.Data.DataColumn("CummCost", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCummCost)
                Me.columnSCGrossProceed = New System.Data.DataColumn("SCGrossProceed", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSCGrossProceed)
                Me.columnSCNetProceed = New System.Data.DataColumn("SCNetProceed", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSCNetProceed)
                ' AccSCNetProceed is a String capped at 30 characters, not a number, and it starts
                ' a pattern. TranProceed, TranBuyCapital, TranIncome, TranGains, TranAmortAccre,
                ' TranExpenses and TranFXGnL below are each followed by a 30-character string
                ' column. TranSCControl and TranPreAcq further down follow the same pattern.
                Me.columnAccSCNetProceed = New System.Data.DataColumn("AccSCNetProceed", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAccSCNetProceed)
                Me.columnTranProceed = New System.Data.DataColumn("TranProceed", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTranProceed)
                Me.columnAccProceed = New System.Data.DataColumn("AccProceed", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAccProceed)
                Me.columnTranBuyCapital = New System.Data.DataColumn("TranBuyCapital", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTranBuyCapital)
                Me.columnAccCapital = New System.Data.DataColumn("AccCapital", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAccCapital)
                Me.columnTranIncome = New System.Data.DataColumn("TranIncome", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTranIncome)
                Me.columnAccTI = New System.Data.DataColumn("AccTI", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAccTI)
                Me.columnTranGains = New System.Data.DataColumn("TranGains", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTranGains)
                Me.columnAccGain = New System.Data.DataColumn("AccGain", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAccGain)
                Me.columnTranAmortAccre = New System.Data.DataColumn("TranAmortAccre", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTranAmortAccre)
                Me.columnAccAmortAccre = New System.Data.DataColumn("AccAmortAccre", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAccAmortAccre)
                Me.columnTranExpenses = New System.Data.DataColumn("TranExpenses", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTranExpenses)
                Me.columnAccExpenses = New System.Data.DataColumn("AccExpenses", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAccExpenses)
                Me.columnTranFXGnL = New System.Data.DataColumn("TranFXGnL", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTranFXGnL)
                Me.columnAccFXGnL = New System.Data.DataColumn("AccFXGnL", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAccFXGnL)
                ' MarriedDeal is a String limited to 3 characters, not a Short like SettFlag and
                ' ReversalFlag below, so code that tests it must compare text.
                Me.columnMarriedDeal = New System.Data.DataColumn("MarriedDeal", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMarriedDeal)
                Me.columnBrokerageFee = New System.Data.DataColumn("BrokerageFee", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBrokerageFee)
                Me.columnClearingFee = New System.Data.DataColumn("ClearingFee", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnClearingFee)
                Me.columnStampDuty = New System.Data.DataColumn("StampDuty", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStampDuty)
                Me.columnCustodianFeeCC = New System.Data.DataColumn("CustodianFeeCC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCustodianFeeCC)
                Me.columnCustodianFeeFC = New System.Data.DataColumn("CustodianFeeFC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCustodianFeeFC)
                Me.columnCustodianCode = New System.Data.DataColumn("CustodianCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCustodianCode)
                Me.columnCustDebitGL = New System.Data.DataColumn("CustDebitGL", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCustDebitGL)
                Me.columnCustCreditGL = New System.Data.DataColumn("CustCreditGL", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCustCreditGL)
                Me.columnCustSettleID = New System.Data.DataColumn("CustSettleID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCustSettleID)
                Me.columnCustCurrency = New System.Data.DataColumn("CustCurrency", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCustCurrency)
                ' SettFlag, ReversalFlag, PlaceFlag, UTFlag, qKLSESector, CrossTrade and
                ' ListedFlag are all Short. Only SettFlag, ReversalFlag and CrossTrade are made
                ' non-null below, so reads of the other four must allow for DBNull.
                Me.columnSettFlag = New System.Data.DataColumn("SettFlag", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSettFlag)
                Me.columnReversalFlag = New System.Data.DataColumn("ReversalFlag", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnReversalFlag)
                Me.columnTrialBalanceRef = New System.Data.DataColumn("TrialBalanceRef", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTrialBalanceRef)
                Me.columnCapProcDate = New System.Data.DataColumn("CapProcDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCapProcDate)
                Me.columnProcessDate = New System.Data.DataColumn("ProcessDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnProcessDate)
                Me.columnDealerKeyInDate = New System.Data.DataColumn("DealerKeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDealerKeyInDate)
                Me.columnDealerKeyInBy = New System.Data.DataColumn("DealerKeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDealerKeyInBy)
                Me.columnKeyInDate = New System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New System.Data.DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' The string columns FundName, StockCurrency, StockName, FundCurrency,
                ' Description, CPName, qCountry, qAssetClass, qManagerCode, CshTypeDesc,
                ' qIssuerCode, KLSESectorName and InternalSectorName receive only a length cap
                ' below. They therefore accept DBNull.
                Me.columnFundName = New System.Data.DataColumn("FundName", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundName)
                Me.columnStockCurrency = New System.Data.DataColumn("StockCurrency", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStockCurrency)
                Me.columnStockName = New System.Data.DataColumn("StockName", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStockName)
                Me.columnPlaceFlag = New System.Data.DataColumn("PlaceFlag", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPlaceFlag)
                Me.columnUTFlag = New System.Data.DataColumn("UTFlag", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUTFlag)
                Me.columnFundCurrency = New System.Data.DataColumn("FundCurrency", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundCurrency)
                ' SettleTrnAccDt is the only nullable Date column. PurchaseDate and RevDate, which
                ' sit near it, are required below.
                Me.columnSettleTrnAccDt = New System.Data.DataColumn("SettleTrnAccDt", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSettleTrnAccDt)
                Me.columnDescription = New System.Data.DataColumn("Description", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDescription)
                Me.columnCPName = New System.Data.DataColumn("CPName", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCPName)
                Me.columnqCountry = New System.Data.DataColumn("qCountry", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCountry)
                Me.columnqAssetClass = New System.Data.DataColumn("qAssetClass", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqAssetClass)
                Me.columnqManagerCode = New System.Data.DataColumn("qManagerCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqManagerCode)
                Me.columnPurchaseDate = New System.Data.DataColumn("PurchaseDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPurchaseDate)
                Me.columnqKLSESector = New System.Data.DataColumn("qKLSESector", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqKLSESector)
                Me.columnCshTypeDesc = New System.Data.DataColumn("CshTypeDesc", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCshTypeDesc)
                Me.columnRevDate = New System.Data.DataColumn("RevDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRevDate)
                Me.columnqIssuerCode = New System.Data.DataColumn("qIssuerCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqIssuerCode)
                Me.columnCrossTrade = New System.Data.DataColumn("CrossTrade", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCrossTrade)
                Me.columnListedFlag = New System.Data.DataColumn("ListedFlag", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnListedFlag)
                ' StockCycle is the only Integer column, and it gets no null rule, so it may hold
                ' DBNull.
                Me.columnStockCycle = New System.Data.DataColumn("StockCycle", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStockCycle)
                Me.columnTranSCControl = New System.Data.DataColumn("TranSCControl", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTranSCControl)
                Me.columnAccSCControl = New System.Data.DataColumn("AccSCControl", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAccSCControl)
                Me.columnqBankAccNo = New System.Data.DataColumn("qBankAccNo", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqBankAccNo)
                Me.columnTranPreAcq = New System.Data.DataColumn("TranPreAcq", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTranPreAcq)
                Me.columnAccPreAcq = New System.Data.DataColumn("AccPreAcq", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAccPreAcq)
                Me.columnVAT = New System.Data.DataColumn("VAT", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnVAT)
                Me.columnGSTRevCharge = New System.Data.DataColumn("GSTRevCharge", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGSTRevCharge)
                Me.columnKLSESectorName = New System.Data.DataColumn("KLSESectorName", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKLSESectorName)
                Me.columnInternalSectorName = New System.Data.DataColumn("InternalSectorName", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnInternalSectorName)
                ' Passing True as the third argument makes this unique constraint the table's
                ' primary key. Rows.Find then looks rows up by qEventTrxID, and adding a second
                ' row with an existing ID raises ConstraintException while constraints are
                ' enforced. Comparison follows the table's CaseSensitive setting, which defaults
                ' to False, so "AB1" and "ab1" count as duplicates.
                Me.Constraints.Add(New System.Data.UniqueConstraint("Constraint1", New System.Data.DataColumn() {Me.columnqEventTrxID}, true))
                ' The primary key already makes this column non-null and unique, so this line and
                ' the next only restate the state the key has set.
                Me.columnqEventTrxID.AllowDBNull = false
                Me.columnqEventTrxID.Unique = true
                ' MaxLength applies to String columns: assigning a longer value raises
                ' ArgumentException. For example, a 20-character qEventTrxID is refused against
                ' the cap of 19 here.
                Me.columnqEventTrxID.MaxLength = 19
                ' A fresh row starts with DBNull in every column, because none has a DefaultValue.
                ' Rows.Add raises NoNullAllowedException if any column marked AllowDBNull false is
                ' still unset, and that applies to 76 of the 95 columns.
                Me.columnqTrnCode.AllowDBNull = false
                Me.columnqTrnCode.MaxLength = 2
                Me.columnqProductType.AllowDBNull = false
                Me.columnqProductType.MaxLength = 3
                Me.columnSettleID.AllowDBNull = false
                Me.columnSettleID.MaxLength = 19
                Me.columnSettleGroup.AllowDBNull = false
                Me.columnSettleGroup.MaxLength = 50
                Me.columnMasterBuyID.AllowDBNull = false
                Me.columnMasterBuyID.MaxLength = 26
                ' Like every non-string column here, qTranMethod receives only the null rule;
                ' length caps appear only on String columns.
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
                Me.columnCustSettleID.AllowDBNull = false
                Me.columnCustSettleID.MaxLength = 19
                Me.columnCustCurrency.AllowDBNull = false
                Me.columnCustCurrency.MaxLength = 3
                Me.columnSettFlag.AllowDBNull = false
                Me.columnReversalFlag.AllowDBNull = false
                ' TrialBalanceRef is capped at 6 characters, so assigning a 7-character reference
                ' raises ArgumentException.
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
                ' From here the rules thin out: a column that receives only a MaxLength stays
                ' nullable, so check it for DBNull before reading its value.
                Me.columnFundName.MaxLength = 350
                Me.columnStockCurrency.MaxLength = 3
                Me.columnStockName.MaxLength = 200
                Me.columnFundCurrency.MaxLength = 3
                Me.columnDescription.MaxLength = 500
                Me.columnCPName.MaxLength = 150
                Me.columnqCountry.MaxLength = 2
                Me.columnqAssetClass.MaxLength = 10
                Me.columnqManagerCode.MaxLength = 15
                ' PurchaseDate and RevDate are required even though they sit among optional
                ' columns, so Rows.Add refuses a row that lacks either.
                Me.columnPurchaseDate.AllowDBNull = false
                Me.columnCshTypeDesc.MaxLength = 50
                Me.columnRevDate.AllowDBNull = false
                Me.columnqIssuerCode.MaxLength = 20
                Me.columnCrossTrade.AllowDBNull = false
                Me.columnTranSCControl.AllowDBNull = false
                Me.columnAccSCControl.AllowDBNull = false
                Me.columnAccSCControl.MaxLength = 30
                Me.columnqBankAccNo.AllowDBNull = false
                Me.columnqBankAccNo.MaxLength = 20
                Me.columnTranPreAcq.AllowDBNull = false
                Me.columnAccPreAcq.AllowDBNull = false
                Me.columnAccPreAcq.MaxLength = 30
                Me.columnVAT.AllowDBNull = false
                Me.columnGSTRevCharge.AllowDBNull = false
                Me.columnKLSESectorName.MaxLength = 150
                Me.columnInternalSectorName.MaxLength = 150
            End Sub
            
            ''' <summary>
            ''' Returns a detached row with this table's columns; nothing is added until the caller
            ''' passes it to Rows.Add, so discarding it leaves the table unchanged. Each call makes
            ''' a new row whose columns all start as DBNull. The 76 required columns must therefore
            ''' be set before the add succeeds.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newv_LorvoVexPositionTrnRow() As v_LorvoVexPositionTrnRow
                ' NewRow creates the row through NewRowFromBuilder below, which is why this cast
                ' succeeds.
                Return CType(Me.NewRow,v_LorvoVexPositionTrnRow)
            End Function
            
            ''' <summary>
            ''' The table calls this for every row it creates, including rows made while loading or
            ''' merging data. That is why every row in Rows can be cast to v_LorvoVexPositionTrnRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
                Return New v_LorvoVexPositionTrnRow(builder)
            End Function
            
            ''' <summary>
            ''' DataTable uses this type when it builds row arrays, such as the result of Select.
            ''' Those arrays can therefore be cast directly to v_LorvoVexPositionTrnRow() without
            ''' copying element by element.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(v_LorvoVexPositionTrnRow)
            End Function
            
            ''' <summary>
            ''' Runs once a row has been added or an edit to it committed. e.Action tells which, for
            ''' example Add for a new row or Change for an edited one.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
                ' Calling the base first lets the table's untyped RowChanged handlers run before
                ' the typed event, so a typed handler sees any work they did.
                MyBase.OnRowChanged(e)
                ' The event field is Nothing while no handler is attached. Checking it first skips
                ' building the event-args object and the row cast when nobody listens.
                If (Not (Me.v_LorvoVexPositionTrnRowChangedEvent) Is Nothing) Then
                    ' The Action is forwarded unchanged, so typed handlers can tell Add, Change,
                    ' Commit and Rollback apart just as untyped ones can.
                    RaiseEvent v_LorvoVexPositionTrnRowChanged(Me, New v_LorvoVexPositionTrnRowChangeEvent(CType(e.Row,v_LorvoVexPositionTrnRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs before a change is committed, and a handler that throws here stops the change.
            ''' Because the base call comes first, an untyped RowChanging handler can stop the
            ''' change before the typed event is raised.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.v_LorvoVexPositionTrnRowChangingEvent) Is Nothing) Then
                    RaiseEvent v_LorvoVexPositionTrnRowChanging(Me, New v_LorvoVexPositionTrnRowChangeEvent(CType(e.Row,v_LorvoVexPositionTrnRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs after a row is deleted, when its current version no longer exists. Reading
            ''' fields of e.Row here without asking for DataRowVersion.Original raises
            ''' DeletedRowInaccessibleException, so typed handlers must read the original version.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.v_LorvoVexPositionTrnRowDeletedEvent) Is Nothing) Then
                    RaiseEvent v_LorvoVexPositionTrnRowDeleted(Me, New v_LorvoVexPositionTrnRowChangeEvent(CType(e.Row,v_LorvoVexPositionTrnRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs before the delete takes effect, so e.Row still has its current values; a
            ''' handler that throws here stops the delete.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.v_LorvoVexPositionTrnRowDeletingEvent) Is Nothing) Then
                    RaiseEvent v_LorvoVexPositionTrnRowDeleting(Me, New v_LorvoVexPositionTrnRowChangeEvent(CType(e.Row,v_LorvoVexPositionTrnRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove deletes the row and accepts that deletion at once, so the row leaves the
            ''' table outright rather than staying as a Deleted row. A later data-adapter Update
            ''' therefore sends no delete for it; calling Delete on the row instead keeps it marked
            ''' Deleted until changes are accepted. The deleting and deleted events above both fire
            ''' during this call.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removev_LorvoVexPositionTrnRow(ByVal row As v_LorvoVexPositionTrnRow)
                ' The row must belong to this table; passing a row from another table raises
                ' ArgumentException.
                Me.Rows.Remove(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
