' Defines the strongly typed DataTable for v_LorvoVexPositionTrn rows inside the DsProGenBo
' DataSet: one cached DataColumn field per column, a typed add method, a key lookup and clone
' support. Rows are added by passing 95 values in one fixed order; each value is written by
' position into a new row, and the row is appended to Rows. The column fields start empty and are
' filled by InitVars, which looks each column up by name in the base Columns collection. Clone
' relies on CreateInstance to get an empty table of this same type, then calls InitVars so the
' copy's fields point at the copy's own columns. InitVars therefore has to run only after the
' columns exist, and again on every new table instance.
Namespace RS_RadarDerivative
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class v_LorvoVexPositionTrnDataTable
            Inherits Global.System.Data.TypedTableBase(Of v_LorvoVexPositionTrnRow)
            
            ''' <summary>
            ''' These 95 fields are cached references into MyBase.Columns, one per column, each
            ''' bound by name in InitVars. Until InitVars runs they are Nothing, and on a cloned
            ''' table they belong to that clone only.
            ''' </summary>
            Private columnqEventTrxID As Global.System.Data.DataColumn
            
            Private columnqTrnCode As Global.System.Data.DataColumn
            
            Private columnqProductType As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' SettleID, SettleGroup and MasterBuyID are taken as plain Strings by the add method,
            ''' with no format check in this code.
            ''' </summary>
            Private columnSettleID As Global.System.Data.DataColumn
            
            Private columnSettleGroup As Global.System.Data.DataColumn
            
            Private columnMasterBuyID As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' qTranMethod is one of the Short-typed columns, so callers must pass a 16-bit value,
            ''' not an Integer code, to the add method.
            ''' </summary>
            Private columnqTranMethod As Global.System.Data.DataColumn
            
            Private columnqFundCode As Global.System.Data.DataColumn
            
            Private columnqCDSAcc As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' TradeDate through AccDate are all Date parameters in the add method, and a Date
            ''' cannot be Nothing, so that method always writes a date into each of them and cannot
            ''' leave one null.
            ''' </summary>
            Private columnTradeDate As Global.System.Data.DataColumn
            
            Private columnValueDate As Global.System.Data.DataColumn
            
            Private columnPayDate As Global.System.Data.DataColumn
            
            Private columnMaturityDate As Global.System.Data.DataColumn
            
            Private columnAccDate As Global.System.Data.DataColumn
            
            Private columnqAssetAccType As Global.System.Data.DataColumn
            
            Private columnqCPCode As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' TranPrice, fTranRefPrice, ExchgRateSF and TranYTM are Doubles, while the face-value,
            ''' cost, proceeds and fee amounts below are Decimals; keep each argument's type aligned
            ''' with its column when adding or moving columns.
            ''' </summary>
            Private columnTranPrice As Global.System.Data.DataColumn
            
            Private columnfTranRefPrice As Global.System.Data.DataColumn
            
            Private columnSettCurrency As Global.System.Data.DataColumn
            
            Private columnPaymentEntity As Global.System.Data.DataColumn
            
            Private columnqStockCode As Global.System.Data.DataColumn
            
            Private columnContractNote As Global.System.Data.DataColumn
            
            Private columnExchgRateSF As Global.System.Data.DataColumn
            
            Private columnTranYTM As Global.System.Data.DataColumn
            
            Private columnUnitFaceValue As Global.System.Data.DataColumn
            
            Private columnCummFV As Global.System.Data.DataColumn
            
            Private columnCostSC As Global.System.Data.DataColumn
            
            Private columnCostFC As Global.System.Data.DataColumn
            
            Private columnCummCost As Global.System.Data.DataColumn
            
            Private columnSCGrossProceed As Global.System.Data.DataColumn
            
            Private columnSCNetProceed As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' The Acc-prefixed fields paired with Tran amounts (AccSCNetProceed, AccProceed,
            ''' AccCapital and so on) are taken as Strings by the add method, not as amounts.
            ''' </summary>
            Private columnAccSCNetProceed As Global.System.Data.DataColumn
            
            Private columnTranProceed As Global.System.Data.DataColumn
            
            Private columnAccProceed As Global.System.Data.DataColumn
            
            Private columnTranBuyCapital As Global.System.Data.DataColumn
            
            Private columnAccCapital As Global.System.Data.DataColumn
            
            Private columnTranIncome As Global.System.Data.DataColumn
            
            Private columnAccTI As Global.System.Data.DataColumn
            
            Private columnTranGains As Global.System.Data.DataColumn
            
            Private columnAccGain As Global.System.Data.DataColumn
            
            Private columnTranAmortAccre As Global.System.Data.DataColumn
            
            Private columnAccAmortAccre As Global.System.Data.DataColumn
            
            Private columnTranExpenses As Global.System.Data.DataColumn
            
            Private columnAccExpenses As Global.System.Data.DataColumn
            
            Private columnTranFXGnL As Global.System.Data.DataColumn
            
            Private columnAccFXGnL As Global.System.Data.DataColumn
            
            Private columnMarriedDeal As Global.System.Data.DataColumn
            
            Private columnBrokerageFee As Global.System.Data.DataColumn
            
            Private columnClearingFee As Global.System.Data.DataColumn
            
            Private columnStampDuty As Global.System.Data.DataColumn
            
            Private columnCustodianFeeCC As Global.System.Data.DataColumn
            
            Private columnCustodianFeeFC As Global.System.Data.DataColumn
            
            Private columnCustodianCode As Global.System.Data.DataColumn
            
            Private columnCustDebitGL As Global.System.Data.DataColumn
            
            Private columnCustCreditGL As Global.System.Data.DataColumn
            
            Private columnCustSettleID As Global.System.Data.DataColumn
            
            Private columnCustCurrency As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' SettFlag, ReversalFlag, PlaceFlag, UTFlag, CrossTrade, ListedFlag and qKLSESector
            ''' are all Short parameters in the add method.
            ''' </summary>
            Private columnSettFlag As Global.System.Data.DataColumn
            
            Private columnReversalFlag As Global.System.Data.DataColumn
            
            Private columnTrialBalanceRef As Global.System.Data.DataColumn
            
            Private columnCapProcDate As Global.System.Data.DataColumn
            
            Private columnProcessDate As Global.System.Data.DataColumn
            
            Private columnDealerKeyInDate As Global.System.Data.DataColumn
            
            Private columnDealerKeyInBy As Global.System.Data.DataColumn
            
            Private columnKeyInDate As Global.System.Data.DataColumn
            
            Private columnKeyInBy As Global.System.Data.DataColumn
            
            Private columnFundName As Global.System.Data.DataColumn
            
            Private columnStockCurrency As Global.System.Data.DataColumn
            
            Private columnStockName As Global.System.Data.DataColumn
            
            Private columnPlaceFlag As Global.System.Data.DataColumn
            
            Private columnUTFlag As Global.System.Data.DataColumn
            
            Private columnFundCurrency As Global.System.Data.DataColumn
            
            Private columnSettleTrnAccDt As Global.System.Data.DataColumn
            
            Private columnDescription As Global.System.Data.DataColumn
            
            Private columnCPName As Global.System.Data.DataColumn
            
            Private columnqCountry As Global.System.Data.DataColumn
            
            Private columnqAssetClass As Global.System.Data.DataColumn
            
            Private columnqManagerCode As Global.System.Data.DataColumn
            
            Private columnPurchaseDate As Global.System.Data.DataColumn
            
            Private columnqKLSESector As Global.System.Data.DataColumn
            
            Private columnCshTypeDesc As Global.System.Data.DataColumn
            
            Private columnRevDate As Global.System.Data.DataColumn
            
            Private columnqIssuerCode As Global.System.Data.DataColumn
            
            Private columnCrossTrade As Global.System.Data.DataColumn
            
            Private columnListedFlag As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' StockCycle is the only column passed to the add method as an Integer.
            ''' </summary>
            Private columnStockCycle As Global.System.Data.DataColumn
            
            Private columnTranSCControl As Global.System.Data.DataColumn
            
            Private columnAccSCControl As Global.System.Data.DataColumn
            
            Private columnqBankAccNo As Global.System.Data.DataColumn
            
            Private columnTranPreAcq As Global.System.Data.DataColumn
            
            Private columnAccPreAcq As Global.System.Data.DataColumn
            
            Private columnVAT As Global.System.Data.DataColumn
            
            Private columnGSTRevCharge As Global.System.Data.DataColumn
            
            Private columnKLSESectorName As Global.System.Data.DataColumn
            
            Private columnInternalSectorName As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Adds a row in one call by passing every column value in the table's column order.
            ''' Because all Date, Double, Decimal, Short and Integer parameters are value types,
            ''' this overload cannot store DBNull in those columns. Only the String arguments can be
            ''' Nothing. The DebuggerNonUserCode attribute makes the debugger step over this method
            ''' when Just My Code is on.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overloads Function Addv_LorvoVexPositionTrnRow( _
                        ByVal qEventTrxID As String,  _
                        ByVal qTrnCode As String,  _
                        ByVal qProductType As String,  _
                        ByVal SettleID As String,  _
                        ByVal SettleGroup As String,  _
                        ByVal MasterBuyID As String,  _
                        ByVal qTranMethod As Short,  _
                        ByVal qFundCode As String,  _
                        ByVal qCDSAcc As String,  _
                        ByVal TradeDate As Date,  _
                        ByVal ValueDate As Date,  _
                        ByVal PayDate As Date,  _
                        ByVal MaturityDate As Date,  _
                        ByVal AccDate As Date,  _
                        ByVal qAssetAccType As String,  _
                        ByVal qCPCode As String,  _
                        ByVal TranPrice As Double,  _
                        ByVal fTranRefPrice As Double,  _
                        ByVal SettCurrency As String,  _
                        ByVal PaymentEntity As String,  _
                        ByVal qStockCode As String,  _
                        ByVal ContractNote As String,  _
                        ByVal ExchgRateSF As Double,  _
                        ByVal TranYTM As Double,  _
                        ByVal UnitFaceValue As Decimal,  _
                        ByVal CummFV As Decimal,  _
                        ByVal CostSC As Decimal,  _
                        ByVal CostFC As Decimal,  _
                        ByVal CummCost As Decimal,  _
                        ByVal SCGrossProceed As Decimal,  _
                        ByVal SCNetProceed As Decimal,  _
                        ByVal AccSCNetProceed As String,  _
                        ByVal TranProceed As Decimal,  _
                        ByVal AccProceed As String,  _
                        ByVal TranBuyCapital As Decimal,  _
                        ByVal AccCapital As String,  _
                        ByVal TranIncome As Decimal,  _
                        ByVal AccTI As String,  _
                        ByVal TranGains As Decimal,  _
                        ByVal AccGain As String,  _
                        ByVal TranAmortAccre As Decimal,  _
                        ByVal AccAmortAccre As String,  _
                        ByVal TranExpenses As Decimal,  _
                        ByVal AccExpenses As String,  _
                        ByVal TranFXGnL As Decimal,  _
                        ByVal AccFXGnL As String,  _
                        ByVal MarriedDeal As String,  _
                        ByVal BrokerageFee As Decimal,  _
                        ByVal ClearingFee As Decimal,  _
                        ByVal StampDuty As Decimal,  _
                        ByVal CustodianFeeCC As Decimal,  _
                        ByVal CustodianFeeFC As Decimal,  _
                        ByVal CustodianCode As String,  _
                        ByVal CustDebitGL As String,  _
                        ByVal CustCreditGL As String,  _
                        ByVal CustSettleID As String,  _
                        ByVal CustCurrency As String,  _
                        ByVal SettFlag As Short,  _
                        ByVal ReversalFlag As Short,  _
                        ByVal TrialBalanceRef As String,  _
                        ByVal CapProcDate As Date,  _
                        ByVal ProcessDate As Date,  _
                        ByVal DealerKeyInDate As Date,  _
                        ByVal DealerKeyInBy As String,  _
                        ByVal KeyInDate As Date,  _
                        ByVal KeyInBy As String,  _
                        ByVal FundName As String,  _
                        ByVal StockCurrency As String,  _
                        ByVal StockName As String,  _
                        ByVal PlaceFlag As Short,  _
                        ByVal UTFlag As Short,  _
                        ByVal FundCurrency As String,  _
                        ByVal SettleTrnAccDt As Date,  _
                        ByVal Description As String,  _
                        ByVal CPName As String,  _
                        ByVal qCountry As String,  _
                        ByVal qAssetClass As String,  _
                        ByVal qManagerCode As String,  _
                        ByVal PurchaseDate As Date,  _
                        ByVal qKLSESector As Short,  _
                        ByVal CshTypeDesc As String,  _
                        ByVal RevDate As Date,  _
                        ByVal qIssuerCode As String,  _
                        ByVal CrossTrade As Short,  _
                        ByVal ListedFlag As Short,  _
                        ByVal StockCycle As Integer,  _
                        ByVal TranSCControl As Decimal,  _
                        ByVal AccSCControl As String,  _
                        ByVal qBankAccNo As String,  _
                        ByVal TranPreAcq As Decimal,  _
                        ByVal AccPreAcq As String,  _
                        ByVal VAT As Decimal,  _
                        ByVal GSTRevCharge As Decimal,  _
                        ByVal KLSESectorName As String,  _
                        ByVal InternalSectorName As String) As v_LorvoVexPositionTrnRow
                ' NewRow creates a detached row that already has the table's schema and the
                ' columns' default values. The CType gives back the typed row class so the caller
                ' gets typed access.
                Dim rowv_LorvoVexPositionTrnRow As v_LorvoVexPositionTrnRow = CType(Me.NewRow,v_LorvoVexPositionTrnRow)
                ' The array is applied by position, not by name, so its order must match the order
                ' of the table's Columns collection. With the declared order, index 0 is
                ' qEventTrxID and index 6 is qTranMethod (a Short). Inserting a column means
                ' inserting its value at the same index here and in the parameter list.
                Dim columnValuesArray() As Object = New Object() {qEventTrxID, qTrnCode, qProductType, SettleID, SettleGroup, MasterBuyID, qTranMethod, qFundCode, qCDSAcc, TradeDate, ValueDate, PayDate, MaturityDate, AccDate, qAssetAccType, qCPCode, TranPrice, fTranRefPrice, SettCurrency, PaymentEntity, qStockCode, ContractNote, ExchgRateSF, TranYTM, UnitFaceValue, CummFV, CostSC, CostFC, CummCost, SCGrossProceed, SCNetProceed, AccSCNetProceed, TranProceed, AccProceed, TranBuyCapital, AccCapital, TranIncome, AccTI, TranGains, AccGain, TranAmortAccre, AccAmortAccre, TranExpenses, AccExpenses, TranFXGnL, AccFXGnL, MarriedDeal, BrokerageFee, ClearingFee, StampDuty, CustodianFeeCC, CustodianFeeFC, CustodianCode, CustDebitGL, CustCreditGL, CustSettleID, CustCurrency, SettFlag, ReversalFlag, TrialBalanceRef, CapProcDate, ProcessDate, DealerKeyInDate, DealerKeyInBy, KeyInDate, KeyInBy, FundName, StockCurrency, StockName, PlaceFlag, UTFlag, FundCurrency, SettleTrnAccDt, Description, CPName, qCountry, qAssetClass, qManagerCode, PurchaseDate, qKLSESector, CshTypeDesc, RevDate, qIssuerCode, CrossTrade, ListedFlag, StockCycle, TranSCControl, AccSCControl, qBankAccNo, TranPreAcq, AccPreAcq, VAT, GSTRevCharge, KLSESectorName, InternalSectorName}
                ' ItemArray throws if the array holds more values than the table has columns. It
                ' also throws if a value cannot be stored in its column's DataType. A Nothing
                ' element counts as no value specified, so that column keeps the value NewRow gave
                ' it.
                rowv_LorvoVexPositionTrnRow.ItemArray = columnValuesArray
                ' Adding attaches the row and runs the table's constraints. A duplicate primary
                ' key or unique value raises a ConstraintException and the row is not added. The
                ' RowChanging and RowChanged events fire during this step.
                Me.Rows.Add(rowv_LorvoVexPositionTrnRow)
                ' Returns the same row instance, now attached, with RowState Added until
                ' AcceptChanges is called.
                Return rowv_LorvoVexPositionTrnRow
            End Function
            
            ''' <summary>
            ''' Looks up one row by primary key value and returns Nothing when no row matches.
            ''' Passing a one-element key array means the table's primary key must be a single
            ''' column. With no primary key set, DataRowCollection.Find throws
            ''' MissingPrimaryKeyException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Function FindByqEventTrxID(ByVal qEventTrxID As String) As v_LorvoVexPositionTrnRow
                ' Find uses the primary key index, so the lookup does not scan the rows. The CType
                ' only recasts the found row to the typed row class.
                Return CType(Me.Rows.Find(New Object() {qEventTrxID}),v_LorvoVexPositionTrnRow)
            End Function
            
            ''' <summary>
            ''' Copies the table's structure without its rows, and keeps both the typed class and
            ''' working column fields on the copy.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' DataTable.Clone builds the copy through CreateInstance, which is why the result
                ' can be cast to this table type. At this point the copy's column fields are still
                ' Nothing.
                Dim cln As v_LorvoVexPositionTrnDataTable = CType(MyBase.Clone,v_LorvoVexPositionTrnDataTable)
                ' Rebinds the copy's cached fields to its own columns. Without this call, any
                ' member of the clone that reads the column fields would get Nothing, or would
                ' touch no column at all.
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' DataTable's cloning and copying machinery calls this to get an empty table of the
            ''' derived type. Returning the base DataTable instead would make the CType in Clone
            ''' fail.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' Uses the parameterless constructor, so the instance comes out with the same
                ' columns the constructor sets up.
                Return New v_LorvoVexPositionTrnDataTable()
            End Function
            
            ''' <summary>
            ''' Binds every cached column field to the column of the same name in MyBase.Columns. It
            ''' is Friend so that code in this assembly, such as the containing dataset, can rebind
            ''' the fields after the table is created or its columns are replaced; Clone also calls
            ''' it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Friend Sub InitVars()
                ' The DataColumnCollection name indexer returns Nothing, rather than throwing,
                ' when no column has that name. A renamed or removed column therefore leaves its
                ' field Nothing without any error here.
                Me.columnqEventTrxID = MyBase.Columns("qEventTrxID")
                Me.columnqTrnCode = MyBase.Columns("qTrnCode")
                Me.columnqProductType = MyBase.Columns("qProductType")
                Me.columnSettleID = MyBase.Columns("SettleID")
                Me.columnSettleGroup = MyBase.Columns("SettleGroup")
                Me.columnMasterBuyID = MyBase.Columns("MasterBuyID")
                Me.columnqTranMethod = MyBase.Columns("qTranMethod")
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnqCDSAcc = MyBase.Columns("qCDSAcc")
                Me.columnTradeDate = MyBase.Columns("TradeDate")
                Me.columnValueDate = MyBase.Columns("ValueDate")
                Me.columnPayDate = MyBase.Columns("PayDate")
                Me.columnMaturityDate = MyBase.Columns("MaturityDate")
                Me.columnAccDate = MyBase.Columns("AccDate")
                Me.columnqAssetAccType = MyBase.Columns("qAssetAccType")
                Me.columnqCPCode = MyBase.Columns("qCPCode")
                Me.columnTranPrice = MyBase.Columns("TranPrice")
                Me.columnfTranRefPrice = MyBase.Columns("fTranRefPrice")
                Me.columnSettCurrency = MyBase.Columns("SettCurrency")
                Me.columnPaymentEntity = MyBase.Columns("PaymentEntity")
                Me.columnqStockCode = MyBase.Columns("qStockCode")
                Me.columnContractNote = MyBase.Columns("ContractNote")
                Me.columnExchgRateSF = MyBase.Columns("ExchgRateSF")
                Me.columnTranYTM = MyBase.Columns("TranYTM")
                Me.columnUnitFaceValue = MyBase.Columns("UnitFaceValue")
                Me.columnCummFV = MyBase.Columns("CummFV")
                Me.columnCostSC = MyBase.Columns("CostSC")
                Me.columnCostFC = MyBase.Columns("CostFC")
                Me.columnCummCost = MyBase.Columns("CummCost")
                Me.columnSCGrossProceed = MyBase.Columns("SCGrossProceed")
                Me.columnSCNetProceed = MyBase.Columns("SCNetProceed")
                Me.columnAccSCNetProceed = MyBase.Columns("AccSCNetProceed")
                Me.columnTranProceed = MyBase.Columns("TranProceed")
                Me.columnAccProceed = MyBase.Columns("AccProceed")
                Me.columnTranBuyCapital = MyBase.Columns("TranBuyCapital")
                Me.columnAccCapital = MyBase.Columns("AccCapital")
                Me.columnTranIncome = MyBase.Columns("TranIncome")
                Me.columnAccTI = MyBase.Columns("AccTI")
                Me.columnTranGains = MyBase.Columns("TranGains")
                Me.columnAccGain = MyBase.Columns("AccGain")
                Me.columnTranAmortAccre = MyBase.Columns("TranAmortAccre")
                Me.columnAccAmortAccre = MyBase.Columns("AccAmortAccre")
                Me.columnTranExpenses = MyBase.Columns("TranExpenses")
                Me.columnAccExpenses = MyBase.Columns("AccExpenses")
                Me.columnTranFXGnL = MyBase.Columns("TranFXGnL")
                Me.columnAccFXGnL = MyBase.Columns("AccFXGnL")
                Me.columnMarriedDeal = MyBase.Columns("MarriedDeal")
                Me.columnBrokerageFee = MyBase.Columns("BrokerageFee")
                Me.columnClearingFee = MyBase.Columns("ClearingFee")
                Me.columnStampDuty = MyBase.Columns("StampDuty")
                Me.columnCustodianFeeCC = MyBase.Columns("CustodianFeeCC")
                Me.columnCustodianFeeFC = MyBase.Columns("CustodianFeeFC")
                Me.columnCustodianCode = MyBase.Columns("CustodianCode")
                Me.columnCustDebitGL = MyBase.Columns("CustDebitGL")
                Me.columnCustCreditGL = MyBase.Columns("CustCreditGL")
                Me.columnCustSettleID = MyBase.Columns("CustSettleID")
                Me.columnCustCurrency = MyBase.Columns("CustCurrency")
                Me.columnSettFlag = MyBase.Columns("SettFlag")
                Me.columnReversalFlag = MyBase.Columns("ReversalFlag")
                Me.columnTrialBalanceRef = MyBase.Columns("TrialBalanceRef")
                Me.columnCapProcDate = MyBase.Columns("CapProcDate")
                Me.columnProcessDate = MyBase.Columns("ProcessDate")
                Me.columnDealerKeyInDate = MyBase.Columns("DealerKeyInDate")
                Me.columnDealerKeyInBy = MyBase.Columns("DealerKeyInBy")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
                Me.columnFundName = MyBase.Columns("FundName")
                Me.columnStockCurrency = MyBase.Columns("StockCurrency")
                Me.columnStockName = MyBase.Columns("StockName")
                Me.columnPlaceFlag = MyBase.Columns("PlaceFlag")
                Me.columnUTFlag = MyBase.Columns("UTFlag")
                Me.columnFundCurrency = MyBase.Columns("FundCurrency")
                ' Names are matched case-sensitively first and then case-insensitively, so a name
                ' that differs only in case still binds, unless two columns differ only by case.
                Me.columnSettleTrnAccDt = MyBase.Columns("SettleTrnAccDt")
                Me.columnDescription = MyBase.Columns("Description")
                Me.columnCPName = MyBase.Columns("CPName")
                Me.columnqCountry = MyBase.Columns("qCountry")
                Me.columnqAssetClass = MyBase.Columns("qAssetClass")
                Me.columnqManagerCode = MyBase.Columns("qManagerCode")
                Me.columnPurchaseDate = MyBase.Columns("PurchaseDate")
                Me.columnqKLSESector = MyBase.Columns("qKLSESector")
                Me.columnCshTypeDesc = MyBase.Columns("CshTypeDesc")
                Me.columnRevDate = MyBase.Columns("RevDate")
                Me.columnqIssuerCode = MyBase.Columns("qIssuerCode")
                Me.columnCrossTrade = MyBase.Columns("CrossTrade")
                Me.columnListedFlag = MyBase.Columns("ListedFlag")
                Me.columnStockCycle = MyBase.Columns("StockCycle")
                Me.columnTranSCControl = MyBase.Columns("TranSCControl")
                Me.columnAccSCControl = MyBase.Columns("AccSCControl")
                Me.columnqBankAccNo = MyBase.Columns("qBankAccNo")
                Me.columnTranPreAcq = MyBase.Columns("TranPreAcq")
                Me.columnAccPreAcq = MyBase.Columns("AccPreAcq")
                Me.columnVAT = MyBase.Columns("VAT")
                Me.columnGSTRevCharge = MyBase.Columns("GSTRevCharge")
                Me.columnKLSESectorName = MyBase.Columns("KLSESectorName")
                ' This is the last of the 95 lookups, matching the 95 fields and the 95 positions
                ' in the add method. A new column needs a field, a line here and an array slot so
                ' all three stay aligned.
                Me.columnInternalSectorName = MyBase.Columns("InternalSectorName")
            End Sub
            
        End Class
        
    End Class
    
End Namespace
