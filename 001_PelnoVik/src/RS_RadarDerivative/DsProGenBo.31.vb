' Holds a typed table of position transaction rows, one field per column, so callers can read and
' write each column without looking it up by name. InitVars binds every field to the column of the
' same name in the table's Columns collection, and Clone calls it so that a copied table's fields
' point at its own columns. Rows enter through either Add overload: one takes a finished row, the
' other builds a row from a value for every column, in column order. FindByqEventTrxID looks up a
' row by key value, and three row-change events are exposed for callers to subscribe to.
Imports System.Xml.Serialization

Namespace RS_RadarDerivative
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class pvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelIDDataTable
            Inherits TypedTableBase(Of pvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelIDRow)
            
            ''' <summary>
            ''' Cached column for qEventTrxID, the value FindByqEventTrxID passes to Rows.Find as
            ''' the key; it is the first element of the value array in the Add function, so it has
            ''' to stay the table's first column. This field and the ones below stay Nothing until
            ''' InitVars runs and are set again whenever it is called.
            ''' </summary>
            Private columnqEventTrxID As DataColumn
            
            ''' <summary>
            ''' The q-prefixed string columns here and below are only cached references; their
            ''' values come in as String through the Add function, and their types are whatever the
            ''' Columns collection defines.
            ''' </summary>
            Private columnqTrnCode As DataColumn
            
            Private columnqProductType As DataColumn
            
            Private columnRemarks As DataColumn
            
            Private columnSettleID As DataColumn
            
            Private columnSettleGroup As DataColumn
            
            ''' <summary>
            ''' qVoucherID and MasterBuyID are filled side by side in the Add function, in positions
            ''' seven and eight of the value array, which must keep following the column order.
            ''' </summary>
            Private columnqVoucherID As DataColumn
            
            Private columnMasterBuyID As DataColumn
            
            ''' <summary>
            ''' qTranMethod is passed as Short in the Add function, so the column must accept a
            ''' 16-bit integer value when ItemArray converts it.
            ''' </summary>
            Private columnqTranMethod As DataColumn
            
            Private columnqFundCode As DataColumn
            
            Private columnqCDSAcc As DataColumn
            
            ''' <summary>
            ''' TradeDate through RevDate are passed as Date values, so the value-array overload can
            ''' never leave them empty; a caller who needs DBNull in any of these dates has to use
            ''' the overload that adds a ready row.
            ''' </summary>
            Private columnTradeDate As DataColumn
            
            Private columnValueDate As DataColumn
            
            Private columnPayDate As DataColumn
            
            Private columnMaturityDate As DataColumn
            
            Private columnAccDate As DataColumn
            
            Private columnRevDate As DataColumn
            
            Private columnqAssetAccType As DataColumn
            
            Private columnqCPCode As DataColumn
            
            ''' <summary>
            ''' TranPrice, fTranRefPrice, WSPrice and WSYTM arrive as Double, while WSProfit and
            ''' WSSettledValue just below arrive as Decimal, so prices and yields follow binary
            ''' floating-point rules and money amounts keep exact decimal digits.
            ''' </summary>
            Private columnTranPrice As DataColumn
            
            Private columnfTranRefPrice As DataColumn
            
            Private columnWSPrice As DataColumn
            
            Private columnWSYTM As DataColumn
            
            Private columnWSProfit As DataColumn
            
            Private columnWSSettledValue As DataColumn
            
            Private columnSettCurrency As DataColumn
            
            Private columnqBankAccNo As DataColumn
            
            Private columnPaymentEntity As DataColumn
            
            Private columnqStockCode As DataColumn
            
            Private columnContractNote As DataColumn
            
            ''' <summary>
            ''' ExchgRateSF and the three YTM columns after it are Double values in the Add
            ''' function, unlike the face value and cost columns that follow, which are Decimal.
            ''' </summary>
            Private columnExchgRateSF As DataColumn
            
            Private columnTranYTM As DataColumn
            
            Private columnSellYTM As DataColumn
            
            Private columnAmortYTM As DataColumn
            
            Private columnUnitFaceValue As DataColumn
            
            Private columnCummFV As DataColumn
            
            Private columnBaseMasterUnits As DataColumn
            
            Private columnExFaceValue As DataColumn
            
            ''' <summary>
            ''' CostSC and CostFC are both Decimal and sit next to each other in the value array;
            ''' swapping them in the argument list would not raise an error, since both convert to
            ''' the same type.
            ''' </summary>
            Private columnCostSC As DataColumn
            
            Private columnCostFC As DataColumn
            
            Private columnCummCost As DataColumn
            
            Private columnSCGrossProceed As DataColumn
            
            ''' <summary>
            ''' From here the Tran and Acc columns run in pairs: in the Add function each Tran
            ''' amount is a Decimal and the Acc partner that follows it is a String, with
            ''' TranSCControl and AccSCControl as the first pair and TranFXGnL and AccFXGnL as the
            ''' last.
            ''' </summary>
            Private columnTranSCControl As DataColumn
            
            Private columnAccSCControl As DataColumn
            
            Private columnSCNetProceed As DataColumn
            
            Private columnAccSCNetProceed As DataColumn
            
            Private columnTranProceed As DataColumn
            
            Private columnAccProceed As DataColumn
            
            Private columnTranBuyCapital As DataColumn
            
            Private columnAccCapital As DataColumn
            
            Private columnTranIncome As DataColumn
            
            Private columnAccTI As DataColumn
            
            Private columnTranGains As DataColumn
            
            Private columnAccGain As DataColumn
            
            Private columnTranAmortAccre As DataColumn
            
            Private columnAccAmortAccre As DataColumn
            
            Private columnTranPreAcq As DataColumn
            
            Private columnAccPreAcq As DataColumn
            
            Private columnTranExpenses As DataColumn
            
            Private columnAccExpenses As DataColumn
            
            Private columnTranFXGnL As DataColumn
            
            Private columnAccFXGnL As DataColumn
            
            Private columnMarriedDeal As DataColumn
            
            ''' <summary>
            ''' BrokerageFee through CustodianFeeFC are Decimal amounts passed in one run. Because
            ''' the Add function assigns by position, moving any of these columns would shift every
            ''' later value by one slot.
            ''' </summary>
            Private columnBrokerageFee As DataColumn
            
            Private columnClearingFee As DataColumn
            
            Private columnStampDuty As DataColumn
            
            Private columnOtherFee As DataColumn
            
            Private columnVAT As DataColumn
            
            Private columnVATF As DataColumn
            
            Private columnSalesTax As DataColumn
            
            Private columnTransactionLevy As DataColumn
            
            Private columnGSTRevCharge As DataColumn
            
            Private columnCustodianFeeCC As DataColumn
            
            Private columnCustodianFeeFC As DataColumn
            
            Private columnCustodianCode As DataColumn
            
            Private columnCustDebitGL As DataColumn
            
            Private columnCustCreditGL As DataColumn
            
            Private columnCustSettleID As DataColumn
            
            Private columnCustCurrency As DataColumn
            
            ''' <summary>
            ''' SettFlag, ReversalFlag, CrossTrade and ContraTrade are passed as Short, whereas
            ''' CshRollOverFlag, ShortSellStatus and CshTrnAccruedValuation are passed as Integer
            ''' and ParcelAveFlag as String; flag-like columns do not share one type.
            ''' </summary>
            Private columnSettFlag As DataColumn
            
            Private columnReversalFlag As DataColumn
            
            Private columnTrialBalanceRef As DataColumn
            
            Private columnqMasterID As DataColumn
            
            Private columnqEvtDeclareID As DataColumn
            
            Private columnPurchaseDate As DataColumn
            
            Private columnCapProcDate As DataColumn
            
            Private columnProcessDate As DataColumn
            
            Private columnCrossTrade As DataColumn
            
            Private columnContraTrade As DataColumn
            
            ''' <summary>
            ''' LCD and NCD are passed as Date values in the Add function. Their names are left as
            ''' they stand.
            ''' </summary>
            Private columnLCD As DataColumn
            
            Private columnNCD As DataColumn
            
            ''' <summary>
            ''' ParcelID and SellParcelID are both strings passed next to each other near the end of
            ''' the value array.
            ''' </summary>
            Private columnParcelID As DataColumn
            
            Private columnSellParcelID As DataColumn
            
            Private columnCshRollOverFlag As DataColumn
            
            Private columnShortSellStatus As DataColumn
            
            Private columnqInvType As DataColumn
            
            Private columnBCC As DataColumn
            
            Private columnCshTrnAccruedValuation As DataColumn
            
            Private columnParcelAveFlag As DataColumn
            
            Private columnZeroRatePriceOK As DataColumn
            
            Private columnValMethod As DataColumn
            
            ''' <summary>
            ''' DealerKeyInDate, KeyInDate and their matching By strings are supplied by the caller
            ''' of the Add function. Nothing in the code shown here fills them automatically.
            ''' </summary>
            Private columnDealerKeyInDate As DataColumn
            
            Private columnDealerKeyInBy As DataColumn
            
            Private columnKeyInDate As DataColumn
            
            Private columnKeyInBy As DataColumn
            
            Private columnMstTrnID As DataColumn
            
            ''' <summary>
            ''' Coupon is the last column and the last Double in the value array; a column added
            ''' after it must also be added at the end of that array.
            ''' </summary>
            Private columnCoupon As DataColumn
            
            ''' <summary>
            ''' Event for subscribers to changes on rows of this table; its handler type is the
            ''' row-change delegate named in the declaration.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event pvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelIDRowChanged As pvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelIDRowChangeEventHandler
            
            ''' <summary>
            ''' Event of the same delegate type as the changed event, declared for the deleting
            ''' stage of a row's removal.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event pvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelIDRowDeleting As pvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelIDRowChangeEventHandler
            
            ''' <summary>
            ''' Event declared for the deleted stage, again with the row-change delegate type.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event pvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelIDRowDeleted As pvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelIDRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row the caller has already built and filled, which is the only way through
            ''' this table to add a row with DBNull in a column of value type. The row should come
            ''' from this table's NewRow, because DataRowCollection.Add refuses a row that belongs
            ''' to another table or is already in this one.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overloads Sub AddpvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelIDRow(ByVal row As pvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelIDRow)
                ' Adding the row checks constraints, including the primary key if one is set, so a
                ' duplicate key raises a constraint exception and the row is not added.
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds and adds a row from one argument per column and returns the new row. The
            ''' arguments are placed into the row by position, not by name, so their order must
            ''' match the order of the table's Columns collection exactly.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overloads Function AddpvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelIDRow( _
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
                        ByVal SellYTM As Double,  _
                        ByVal AmortYTM As Double,  _
                        ByVal UnitFaceValue As Decimal,  _
                        ByVal CummFV As Decimal,  _
                        ByVal BaseMasterUnits As Decimal,  _
                        ByVal ExFaceValue As Decimal,  _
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
                        ByVal SellParcelID As String,  _
                        ByVal CshRollOverFlag As Integer,  _
                        ByVal ShortSellStatus As Integer,  _
                        ByVal qInvType As String,  _
                        ByVal BCC As String,  _
                        ByVal CshTrnAccruedValuation As Integer,  _
                        ByVal ParcelAveFlag As String,  _
                        ByVal ZeroRatePriceOK As String,  _
                        ByVal ValMethod As String,  _
                        ByVal DealerKeyInDate As Date,  _
                        ByVal DealerKeyInBy As String,  _
                        ByVal KeyInDate As Date,  _
                        ByVal KeyInBy As String,  _
                        ByVal MstTrnID As String,  _
                        ByVal Coupon As Double) As pvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelIDRow
                ' NewRow gives a detached row with this table's schema; the cast to the typed row
                ' class depends on the table producing that row type, and it fails at run time if
                ' the table does not.
                Dim rowpvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelIDRow As pvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelIDRow = CType(Me.NewRow,pvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelIDRow)
                ' Value types such as Date, Short, Double and Decimal are boxed here, so every
                ' column gets a concrete value and none is left as DBNull. For example, a
                ' TradeDate argument of Date.MinValue is stored as that date, not as an empty
                ' value.
                Dim columnValuesArray() As Object = New Object() {qEventTrxID, qTrnCode, qProductType, Remarks, SettleID, SettleGroup, qVoucherID, MasterBuyID, qTranMethod, qFundCode, qCDSAcc, TradeDate, ValueDate, PayDate, MaturityDate, AccDate, RevDate, qAssetAccType, qCPCode, TranPrice, fTranRefPrice, WSPrice, WSYTM, WSProfit, WSSettledValue, SettCurrency, qBankAccNo, PaymentEntity, qStockCode, ContractNote, ExchgRateSF, TranYTM, SellYTM, AmortYTM, UnitFaceValue, CummFV, BaseMasterUnits, ExFaceValue, CostSC, CostFC, CummCost, SCGrossProceed, TranSCControl, AccSCControl, SCNetProceed, AccSCNetProceed, TranProceed, AccProceed, TranBuyCapital, AccCapital, TranIncome, AccTI, TranGains, AccGain, TranAmortAccre, AccAmortAccre, TranPreAcq, AccPreAcq, TranExpenses, AccExpenses, TranFXGnL, AccFXGnL, MarriedDeal, BrokerageFee, ClearingFee, StampDuty, OtherFee, VAT, VATF, SalesTax, TransactionLevy, GSTRevCharge, CustodianFeeCC, CustodianFeeFC, CustodianCode, CustDebitGL, CustCreditGL, CustSettleID, CustCurrency, SettFlag, ReversalFlag, TrialBalanceRef, qMasterID, qEvtDeclareID, PurchaseDate, CapProcDate, ProcessDate, CrossTrade, ContraTrade, LCD, NCD, ParcelID, SellParcelID, CshRollOverFlag, ShortSellStatus, qInvType, BCC, CshTrnAccruedValuation, ParcelAveFlag, ZeroRatePriceOK, ValMethod, DealerKeyInDate, DealerKeyInBy, KeyInDate, KeyInBy, MstTrnID, Coupon}
                ' Assigning ItemArray converts each element to its column's DataType and writes
                ' the values in order; if an element cannot be converted, or the array has more
                ' elements than the table has columns, an exception is thrown before the row is
                ' added.
                rowpvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelIDRow.ItemArray = columnValuesArray
                ' The row is added only after all its values are set, so key and constraint checks
                ' see the complete row; if they fail, the exception propagates and the method
                ' returns nothing.
                Me.Rows.Add(rowpvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelIDRow)
                ' Returns the same row object that is now in Rows, so later changes through the
                ' returned reference change the stored row.
                Return rowpvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelIDRow
            End Function
            
            ''' <summary>
            ''' Looks up a row by a single key value through Rows.Find, which matches against the
            ''' table's primary key. It returns Nothing when no row matches, and
            ''' DataRowCollection.Find throws if the table has no primary key or if the key has more
            ''' columns than the one value supplied.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Function FindByqEventTrxID(ByVal qEventTrxID As String) As pvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelIDRow
                ' The found DataRow is cast to the typed row class, and a Nothing result passes
                ' through the cast unchanged.
                Return CType(Me.Rows.Find(New Object() {qEventTrxID}),pvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelIDRow)
            End Function
            
            ''' <summary>
            ''' Copies the table's structure through DataTable.Clone and then rebinds the cached
            ''' column fields on the copy.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' DataTable.Clone copies schema, not rows, and builds the new object through
                ' CreateInstance, which is why the result can be cast to this table type.
                Dim cln As pvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelIDDataTable = CType(MyBase.Clone,pvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelIDDataTable)
                ' Without this call the clone's column fields would not be bound to the clone's
                ' own columns, and column access through the fields could fail or reach the wrong
                ' table.
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Lets DataTable operations that create a new table of the same kind, such as Clone,
            ''' produce this typed table instead of a plain DataTable.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New pvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelIDDataTable()
            End Function
            
            ''' <summary>
            ''' Binds each cached column field to the column with the same name in the table's
            ''' Columns collection. It must run after the columns exist and again after any
            ''' operation, such as Clone, that yields a new table object.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Friend Sub InitVars()
                ' Looking up a column name that does not exist in DataColumnCollection returns
                ' Nothing, so renaming a column in the schema without changing the name string
                ' here leaves its field Nothing rather than failing at this point.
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
                ' Each lookup is by name, so its place in this list does not matter here. The Add
                ' function, by contrast, still depends on the real column order.
                Me.columnqStockCode = MyBase.Columns("qStockCode")
                Me.columnContractNote = MyBase.Columns("ContractNote")
                Me.columnExchgRateSF = MyBase.Columns("ExchgRateSF")
                Me.columnTranYTM = MyBase.Columns("TranYTM")
                Me.columnSellYTM = MyBase.Columns("SellYTM")
                Me.columnAmortYTM = MyBase.Columns("AmortYTM")
                Me.columnUnitFaceValue = MyBase.Columns("UnitFaceValue")
                Me.columnCummFV = MyBase.Columns("CummFV")
                Me.columnBaseMasterUnits = MyBase.Columns("BaseMasterUnits")
                Me.columnExFaceValue = MyBase.Columns("ExFaceValue")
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
                ' MarriedDeal is a String column that sits between the last Tran and Acc pair and
                ' the fee amounts in both the field list and the value array.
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
                ' ParcelID is bound here like every other column, and the row can be found by its
                ' key through FindByqEventTrxID.
                Me.columnParcelID = MyBase.Columns("ParcelID")
                Me.columnSellParcelID = MyBase.Columns("SellParcelID")
                Me.columnCshRollOverFlag = MyBase.Columns("CshRollOverFlag")
                Me.columnShortSellStatus = MyBase.Columns("ShortSellStatus")
                Me.columnqInvType = MyBase.Columns("qInvType")
                Me.columnBCC = MyBase.Columns("BCC")
                Me.columnCshTrnAccruedValuation = MyBase.Columns("CshTrnAccruedValuation")
                Me.columnParcelAveFlag = MyBase.Columns("ParcelAveFlag")
                Me.columnZeroRatePriceOK = MyBase.Columns("ZeroRatePriceOK")
                Me.columnValMethod = MyBase.Columns("ValMethod")
                Me.columnDealerKeyInDate = MyBase.Columns("DealerKeyInDate")
                Me.columnDealerKeyInBy = MyBase.Columns("DealerKeyInBy")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
                Me.columnMstTrnID = MyBase.Columns("MstTrnID")
                ' Coupon is the last binding; a column added to the schema needs its own field and
                ' a line here, or its field stays Nothing.
                Me.columnCoupon = MyBase.Columns("Coupon")
            End Sub
            
        End Class
        
    End Class
    
End Namespace
