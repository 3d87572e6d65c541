' Defines a strongly typed DataTable, nested in the DsProDevBo DataSet, that holds one row per
' transaction across 96 typed columns: identifiers, dates, prices, amounts paired with account
' strings, fees, custodian details and flags. Each column is cached in a private DataColumn field.
' InitVars fills those fields by looking up column names in the table's Columns collection, so the
' columns must already exist there before it runs. Rows enter through either
' AddpDEVLorvoVexPositionTrnSelectRow overload and are read back by key with FindByqEventTrxID.
' Clone and CreateInstance let copies of the table keep the same typed class and rebound column
' fields.
Option Strict Off
Option Explicit On

Imports System

Namespace RS_RadarPortFolio
    
    Partial Public Class DsProDevBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class pDEVLorvoVexPositionTrnSelectDataTable
            Inherits Global.System.Data.TypedTableBase(Of pDEVLorvoVexPositionTrnSelectRow)
            
            ''' <summary>
            ''' Cached key column. FindByqEventTrxID passes a one-element key array to Rows.Find,
            ''' which only works when this column alone is the table's primary key. Each cached
            ''' field stays Nothing until InitVars assigns it.
            ''' </summary>
            Private columnqEventTrxID As Global.System.Data.DataColumn
            
            Private columnqTrnCode As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' The first fields cache columns whose values the add overload takes as String, apart
            ''' from qTranMethod, which it takes as Short.
            ''' </summary>
            Private columnqProductType As Global.System.Data.DataColumn
            
            Private columnRemarks As Global.System.Data.DataColumn
            
            Private columnSettleID As Global.System.Data.DataColumn
            
            Private columnSettleGroup As Global.System.Data.DataColumn
            
            Private columnqVoucherID As Global.System.Data.DataColumn
            
            Private columnMasterBuyID As Global.System.Data.DataColumn
            
            Private columnqTranMethod As Global.System.Data.DataColumn
            
            Private columnqFundCode As Global.System.Data.DataColumn
            
            Private columnqCDSAcc As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' These six date columns, TradeDate through RevDate, take Date parameters in the add
            ''' overload, so a row built that way always carries a concrete date here and never
            ''' DBNull.
            ''' </summary>
            Private columnTradeDate As Global.System.Data.DataColumn
            
            Private columnValueDate As Global.System.Data.DataColumn
            
            Private columnPayDate As Global.System.Data.DataColumn
            
            Private columnMaturityDate As Global.System.Data.DataColumn
            
            Private columnAccDate As Global.System.Data.DataColumn
            
            Private columnRevDate As Global.System.Data.DataColumn
            
            Private columnqAssetAccType As Global.System.Data.DataColumn
            
            Private columnqCPCode As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' The price and yield columns TranPrice, fTranRefPrice, WSPrice and WSYTM are passed
            ''' as Double. WSProfit and WSSettledValue, like the other money amounts, are passed as
            ''' Decimal. Code that mixes the two kinds needs explicit conversions to stay exact.
            ''' </summary>
            Private columnTranPrice As Global.System.Data.DataColumn
            
            Private columnfTranRefPrice As Global.System.Data.DataColumn
            
            Private columnWSPrice As Global.System.Data.DataColumn
            
            Private columnWSYTM As Global.System.Data.DataColumn
            
            Private columnWSProfit As Global.System.Data.DataColumn
            
            Private columnWSSettledValue As Global.System.Data.DataColumn
            
            Private columnSettCurrency As Global.System.Data.DataColumn
            
            Private columnqBankAccNo As Global.System.Data.DataColumn
            
            Private columnPaymentEntity As Global.System.Data.DataColumn
            
            Private columnqStockCode As Global.System.Data.DataColumn
            
            Private columnContractNote As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' ExchgRateSF and TranYTM are also passed as Double. The face-value and cost columns
            ''' that follow are passed as Decimal.
            ''' </summary>
            Private columnExchgRateSF As Global.System.Data.DataColumn
            
            Private columnTranYTM As Global.System.Data.DataColumn
            
            Private columnUnitFaceValue As Global.System.Data.DataColumn
            
            Private columnCummFV As Global.System.Data.DataColumn
            
            Private columnCostSC As Global.System.Data.DataColumn
            
            Private columnCostFC As Global.System.Data.DataColumn
            
            Private columnCummCost As Global.System.Data.DataColumn
            
            Private columnSCGrossProceed As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' From here the columns come in pairs: a Tran-prefixed or SC-prefixed amount passed as
            ''' Decimal, followed by an Acc-prefixed value passed as String, such as TranSCControl
            ''' and AccSCControl. Keep each pair together when you reorder columns, because the add
            ''' overload relies on position.
            ''' </summary>
            Private columnTranSCControl As Global.System.Data.DataColumn
            
            Private columnAccSCControl As Global.System.Data.DataColumn
            
            Private columnSCNetProceed As Global.System.Data.DataColumn
            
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
            
            Private columnTranPreAcq As Global.System.Data.DataColumn
            
            Private columnAccPreAcq As Global.System.Data.DataColumn
            
            Private columnTranExpenses As Global.System.Data.DataColumn
            
            Private columnAccExpenses As Global.System.Data.DataColumn
            
            Private columnTranFXGnL As Global.System.Data.DataColumn
            
            Private columnAccFXGnL As Global.System.Data.DataColumn
            
            Private columnMarriedDeal As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' The fee and tax columns, BrokerageFee through CustodianFeeFC, are all passed as
            ''' Decimal.
            ''' </summary>
            Private columnBrokerageFee As Global.System.Data.DataColumn
            
            Private columnClearingFee As Global.System.Data.DataColumn
            
            Private columnStampDuty As Global.System.Data.DataColumn
            
            Private columnOtherFee As Global.System.Data.DataColumn
            
            Private columnVAT As Global.System.Data.DataColumn
            
            Private columnVATF As Global.System.Data.DataColumn
            
            Private columnSalesTax As Global.System.Data.DataColumn
            
            Private columnTransactionLevy As Global.System.Data.DataColumn
            
            Private columnGSTRevCharge As Global.System.Data.DataColumn
            
            Private columnCustodianFeeCC As Global.System.Data.DataColumn
            
            Private columnCustodianFeeFC As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' The custodian columns CustodianCode, CustDebitGL, CustCreditGL, CustSettleID and
            ''' CustCurrency are passed as String.
            ''' </summary>
            Private columnCustodianCode As Global.System.Data.DataColumn
            
            Private columnCustDebitGL As Global.System.Data.DataColumn
            
            Private columnCustCreditGL As Global.System.Data.DataColumn
            
            Private columnCustSettleID As Global.System.Data.DataColumn
            
            Private columnCustCurrency As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' SettFlag and ReversalFlag are passed as Short, not Boolean, so they can hold more
            ''' than two states.
            ''' </summary>
            Private columnSettFlag As Global.System.Data.DataColumn
            
            Private columnReversalFlag As Global.System.Data.DataColumn
            
            Private columnTrialBalanceRef As Global.System.Data.DataColumn
            
            Private columnqMasterID As Global.System.Data.DataColumn
            
            Private columnqEvtDeclareID As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' PurchaseDate, CapProcDate and ProcessDate are passed as Date, like LCD, NCD,
            ''' DealerKeyInDate and KeyInDate further down.
            ''' </summary>
            Private columnPurchaseDate As Global.System.Data.DataColumn
            
            Private columnCapProcDate As Global.System.Data.DataColumn
            
            Private columnProcessDate As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' CrossTrade and ContraTrade are passed as Short. CshRollOverFlag and ShortSellStatus
            ''' are passed as Integer, so the numeric types differ between these flag-like columns.
            ''' </summary>
            Private columnCrossTrade As Global.System.Data.DataColumn
            
            Private columnContraTrade As Global.System.Data.DataColumn
            
            Private columnLCD As Global.System.Data.DataColumn
            
            Private columnNCD As Global.System.Data.DataColumn
            
            Private columnParcelID As Global.System.Data.DataColumn
            
            Private columnCshRollOverFlag As Global.System.Data.DataColumn
            
            Private columnShortSellStatus As Global.System.Data.DataColumn
            
            Private columnqInvType As Global.System.Data.DataColumn
            
            Private columnBCC As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' These audit-style columns close the column order. DealerKeyInDate and KeyInDate are
            ''' Date values, and DealerKeyInBy and KeyInBy are Strings.
            ''' </summary>
            Private columnDealerKeyInDate As Global.System.Data.DataColumn
            
            Private columnDealerKeyInBy As Global.System.Data.DataColumn
            
            Private columnKeyInDate As Global.System.Data.DataColumn
            
            Private columnKeyInBy As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Subscribers attach to this event with AddHandler, using the
            ''' pDEVLorvoVexPositionTrnSelectRowChangeEventHandler signature.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event pDEVLorvoVexPositionTrnSelectRowDeleted As pDEVLorvoVexPositionTrnSelectRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row that the caller has already filled in. DataRowCollection.Add throws
            ''' ArgumentNullException for Nothing and ArgumentException if the row belongs to
            ''' another table or is already in this one. It can also throw ConstraintException when
            ''' a unique or key constraint is violated. The row should come from this table's NewRow
            ''' so that its schema matches.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overloads Sub AddpDEVLorvoVexPositionTrnSelectRow(ByVal row As pDEVLorvoVexPositionTrnSelectRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds, fills and appends a row in one call. The parameters must follow the column
            ''' order exactly, because the values are assigned by position through ItemArray and not
            ''' by name. All Date, Short, Integer, Double and Decimal parameters are value types, so
            ''' this overload cannot leave those columns as DBNull. Callers that need nulls must use
            ''' NewRow, set fields individually and call the other overload.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overloads Function AddpDEVLorvoVexPositionTrnSelectRow( _
                        ByVal qEventTrxID As String,  _
                        ByVal qTrnCode As String,  _
                        ByVal qProductType As String,  _
                        ByVal Remarks As String,  _
                        ByVal SettleID As String,  _
                        ByVal SettleGroup As String,  _
                        ByVal qVoucherID As String,  _
                        ByVal MasterBuyID As String,  _
                        ByVal qTranMethod As Short,  _
                        ByVal qFundCode As String,  _
                        ByVal qCDSAcc As String,  _
                        ByVal TradeDate As Date,  _
                        ByVal ValueDate As Date,  _
                        ByVal PayDate As Date,  _
                        ByVal MaturityDate As Date,  _
                        ByVal AccDate As Date,  _
                        ByVal RevDate As Date,  _
                        ByVal qAssetAccType As String,  _
                        ByVal qCPCode As String,  _
                        ByVal TranPrice As Double,  _
                        ByVal fTranRefPrice As Double,  _
                        ByVal WSPrice As Double,  _
                        ByVal WSYTM As Double,  _
                        ByVal WSProfit As Decimal,  _
                        ByVal WSSettledValue As Decimal,  _
                        ByVal SettCurrency As String,  _
                        ByVal qBankAccNo As String,  _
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
                        ByVal TranSCControl As Decimal,  _
                        ByVal AccSCControl As String,  _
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
                        ByVal TranPreAcq As Decimal,  _
                        ByVal AccPreAcq As String,  _
                        ByVal TranExpenses As Decimal,  _
                        ByVal AccExpenses As String,  _
                        ByVal TranFXGnL As Decimal,  _
                        ByVal AccFXGnL As String,  _
                        ByVal MarriedDeal As String,  _
                        ByVal BrokerageFee As Decimal,  _
                        ByVal ClearingFee As Decimal,  _
                        ByVal StampDuty As Decimal,  _
                        ByVal OtherFee As Decimal,  _
                        ByVal VAT As Decimal,  _
                        ByVal VATF As Decimal,  _
                        ByVal SalesTax As Decimal,  _
                        ByVal TransactionLevy As Decimal,  _
                        ByVal GSTRevCharge As Decimal,  _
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
                        ByVal qMasterID As String,  _
                        ByVal qEvtDeclareID As String,  _
                        ByVal PurchaseDate As Date,  _
                        ByVal CapProcDate As Date,  _
                        ByVal ProcessDate As Date,  _
                        ByVal CrossTrade As Short,  _
                        ByVal ContraTrade As Short,  _
                        ByVal LCD As Date,  _
                        ByVal NCD As Date,  _
                        ByVal ParcelID As String,  _
                        ByVal CshRollOverFlag As Integer,  _
                        ByVal ShortSellStatus As Integer,  _
                        ByVal qInvType As String,  _
                        ByVal BCC As String,  _
                        ByVal DealerKeyInDate As Date,  _
                        ByVal DealerKeyInBy As String,  _
                        ByVal KeyInDate As Date,  _
                        ByVal KeyInBy As String) As pDEVLorvoVexPositionTrnSelectRow
                ' NewRow creates a detached row with column defaults that already matches this
                ' table's schema. The row does not count as part of the table until Rows.Add
                ' attaches it.
                Dim rowpDEVLorvoVexPositionTrnSelectRow As pDEVLorvoVexPositionTrnSelectRow = CType(Me.NewRow,pDEVLorvoVexPositionTrnSelectRow)
                ' Array positions map one-to-one to column ordinals. For example, qEventTrxID is
                ' element 0 and qTranMethod is element 8, a boxed Short. If a column is inserted
                ' or moved in the schema, every later value shifts into the wrong column unless
                ' this list and the parameter order change with it.
                Dim columnValuesArray() As Object = New Object() {qEventTrxID, qTrnCode, qProductType, Remarks, SettleID, SettleGroup, qVoucherID, MasterBuyID, qTranMethod, qFundCode, qCDSAcc, TradeDate, ValueDate, PayDate, MaturityDate, AccDate, RevDate, qAssetAccType, qCPCode, TranPrice, fTranRefPrice, WSPrice, WSYTM, WSProfit, WSSettledValue, SettCurrency, qBankAccNo, PaymentEntity, qStockCode, ContractNote, ExchgRateSF, TranYTM, UnitFaceValue, CummFV, CostSC, CostFC, CummCost, SCGrossProceed, TranSCControl, AccSCControl, SCNetProceed, AccSCNetProceed, TranProceed, AccProceed, TranBuyCapital, AccCapital, TranIncome, AccTI, TranGains, AccGain, TranAmortAccre, AccAmortAccre, TranPreAcq, AccPreAcq, TranExpenses, AccExpenses, TranFXGnL, AccFXGnL, MarriedDeal, BrokerageFee, ClearingFee, StampDuty, OtherFee, VAT, VATF, SalesTax, TransactionLevy, GSTRevCharge, CustodianFeeCC, CustodianFeeFC, CustodianCode, CustDebitGL, CustCreditGL, CustSettleID, CustCurrency, SettFlag, ReversalFlag, TrialBalanceRef, qMasterID, qEvtDeclareID, PurchaseDate, CapProcDate, ProcessDate, CrossTrade, ContraTrade, LCD, NCD, ParcelID, CshRollOverFlag, ShortSellStatus, qInvType, BCC, DealerKeyInDate, DealerKeyInBy, KeyInDate, KeyInBy}
                ' Setting ItemArray converts each element to its column's DataType, and a value
                ' that cannot be converted raises an exception. That happens while the row is
                ' still detached, so a failure leaves the table unchanged. An array longer than
                ' the column count is rejected. String parameters passed as Nothing leave their
                ' column unspecified, so the column keeps its default.
                rowpDEVLorvoVexPositionTrnSelectRow.ItemArray = columnValuesArray
                ' Constraints are checked here. If qEventTrxID is the primary key, a second row
                ' with the same ID raises ConstraintException and the row is not added.
                Me.Rows.Add(rowpDEVLorvoVexPositionTrnSelectRow)
                ' Returns the attached row so callers can read back defaults or change fields
                ' without looking the row up again.
                Return rowpDEVLorvoVexPositionTrnSelectRow
            End Function
            
            ''' <summary>
            ''' Looks up a single row by its qEventTrxID value. For example, FindByqEventTrxID("A1")
            ''' returns the matching row, or Nothing when no row has that key. Rows.Find throws
            ''' MissingPrimaryKeyException if the table has no primary key, and it expects exactly
            ''' one key column to match the one-element array.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Function FindByqEventTrxID(ByVal qEventTrxID As String) As pDEVLorvoVexPositionTrnSelectRow
                Return CType(Me.Rows.Find(New Object() {qEventTrxID}),pDEVLorvoVexPositionTrnSelectRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone copies the schema but not the rows, and obtains the new object
                ' through CreateInstance. That is why the CType to this table type succeeds.
                Dim cln As pDEVLorvoVexPositionTrnSelectDataTable = CType(MyBase.Clone,pDEVLorvoVexPositionTrnSelectDataTable)
                ' Without this call the copy's cached column fields would not refer to its own
                ' DataColumn objects. InitVars rebinds them by name against the clone's Columns
                ' collection.
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' DataTable calls this when it needs a fresh instance, for example from Clone.
            ''' Returning this derived type keeps copies strongly typed instead of plain DataTable
            ''' objects.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New pDEVLorvoVexPositionTrnSelectDataTable()
            End Function
            
            ''' <summary>
            ''' Resolves each cached field by column name. The DataColumnCollection name indexer
            ''' returns Nothing for a name it cannot find, so a renamed or missing column leaves its
            ''' field as Nothing and fails only later, when code uses that field. This method must
            ''' run again whenever the table's column objects are replaced, as Clone does.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Friend Sub InitVars()
                ' The names used here must match the column names exactly as they appear in the
                ' table's schema. The order of these assignments does not matter, unlike the
                ' positional order used by ItemArray.
                Me.columnqEventTrxID = MyBase.Columns("qEventTrxID")
                Me.columnqTrnCode = MyBase.Columns("qTrnCode")
                Me.columnqProductType = MyBase.Columns("qProductType")
                Me.columnRemarks = MyBase.Columns("Remarks")
                Me.columnSettleID = MyBase.Columns("SettleID")
                Me.columnSettleGroup = MyBase.Columns("SettleGroup")
                Me.columnqVoucherID = MyBase.Columns("qVoucherID")
                Me.columnMasterBuyID = MyBase.Columns("MasterBuyID")
                Me.columnqTranMethod = MyBase.Columns("qTranMethod")
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnqCDSAcc = MyBase.Columns("qCDSAcc")
                Me.columnTradeDate = MyBase.Columns("TradeDate")
                Me.columnValueDate = MyBase.Columns("ValueDate")
                Me.columnPayDate = MyBase.Columns("PayDate")
                Me.columnMaturityDate = MyBase.Columns("MaturityDate")
                Me.columnAccDate = MyBase.Columns("AccDate")
                Me.columnRevDate = MyBase.Columns("RevDate")
                Me.columnqAssetAccType = MyBase.Columns("qAssetAccType")
                Me.columnqCPCode = MyBase.Columns("qCPCode")
                Me.columnTranPrice = MyBase.Columns("TranPrice")
                Me.columnfTranRefPrice = MyBase.Columns("fTranRefPrice")
                Me.columnWSPrice = MyBase.Columns("WSPrice")
                Me.columnWSYTM = MyBase.Columns("WSYTM")
                Me.columnWSProfit = MyBase.Columns("WSProfit")
                Me.columnWSSettledValue = MyBase.Columns("WSSettledValue")
                Me.columnSettCurrency = MyBase.Columns("SettCurrency")
                Me.columnqBankAccNo = MyBase.Columns("qBankAccNo")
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
                Me.columnTranSCControl = MyBase.Columns("TranSCControl")
                Me.columnAccSCControl = MyBase.Columns("AccSCControl")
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
                Me.columnTranPreAcq = MyBase.Columns("TranPreAcq")
                Me.columnAccPreAcq = MyBase.Columns("AccPreAcq")
                Me.columnTranExpenses = MyBase.Columns("TranExpenses")
                Me.columnAccExpenses = MyBase.Columns("AccExpenses")
                Me.columnTranFXGnL = MyBase.Columns("TranFXGnL")
                Me.columnAccFXGnL = MyBase.Columns("AccFXGnL")
                Me.columnMarriedDeal = MyBase.Columns("MarriedDeal")
                Me.columnBrokerageFee = MyBase.Columns("BrokerageFee")
                Me.columnClearingFee = MyBase.Columns("ClearingFee")
                Me.columnStampDuty = MyBase.Columns("StampDuty")
                Me.columnOtherFee = MyBase.Columns("OtherFee")
                Me.columnVAT = MyBase.Columns("VAT")
                Me.columnVATF = MyBase.Columns("VATF")
                Me.columnSalesTax = MyBase.Columns("SalesTax")
                Me.columnTransactionLevy = MyBase.Columns("TransactionLevy")
                Me.columnGSTRevCharge = MyBase.Columns("GSTRevCharge")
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
                Me.columnqMasterID = MyBase.Columns("qMasterID")
                Me.columnqEvtDeclareID = MyBase.Columns("qEvtDeclareID")
                Me.columnPurchaseDate = MyBase.Columns("PurchaseDate")
                Me.columnCapProcDate = MyBase.Columns("CapProcDate")
                Me.columnProcessDate = MyBase.Columns("ProcessDate")
                Me.columnCrossTrade = MyBase.Columns("CrossTrade")
                Me.columnContraTrade = MyBase.Columns("ContraTrade")
                Me.columnLCD = MyBase.Columns("LCD")
                Me.columnNCD = MyBase.Columns("NCD")
                Me.columnParcelID = MyBase.Columns("ParcelID")
                Me.columnCshRollOverFlag = MyBase.Columns("CshRollOverFlag")
                Me.columnShortSellStatus = MyBase.Columns("ShortSellStatus")
                Me.columnqInvType = MyBase.Columns("qInvType")
                Me.columnBCC = MyBase.Columns("BCC")
                Me.columnDealerKeyInDate = MyBase.Columns("DealerKeyInDate")
                Me.columnDealerKeyInBy = MyBase.Columns("DealerKeyInBy")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            End Sub
            
        End Class
        
    End Class
    
End Namespace
