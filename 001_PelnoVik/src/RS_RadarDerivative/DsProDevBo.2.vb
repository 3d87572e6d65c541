' Defines part of a strongly typed DataTable nested in the DsProDevBo dataset, holding one
' position-transaction row per qEventTrxID value. Each column is reached through a private
' DataColumn field; InitVars fills every field by looking the column up by name in the base
' Columns collection. Rows enter through two AddpDEVLorvoVexPositionTrnSelectRow overloads: one
' appends a row built elsewhere, the other builds a row from positional values. FindByqEventTrxID
' looks a row up through the table's primary key. Clone copies the schema through CreateInstance
' and then must call InitVars again so the cached fields point at the copy's own columns.
Option Strict Off
Option Explicit On

Namespace RS_RadarDerivative
    
    Partial Public Class DsProDevBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class pDEVLorvoVexPositionTrnSelectDataTable
            Inherits Global.System.Data.TypedTableBase(Of pDEVLorvoVexPositionTrnSelectRow)
            
            ''' <summary>
            ''' Cached reference to the qEventTrxID column. It is the value FindByqEventTrxID places
            ''' in its one-element key array, and it takes position 0 in the value array of the
            ''' building Add overload. Like every column field here, it stays Nothing until InitVars
            ''' runs and is only as current as the last InitVars call.
            ''' </summary>
            Private columnqEventTrxID As Global.System.Data.DataColumn
            
            Private columnqTrnCode As Global.System.Data.DataColumn
            
            Private columnqProductType As Global.System.Data.DataColumn
            
            Private columnRemarks As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' SettleID, SettleGroup, qVoucherID and MasterBuyID below are all typed String in the
            ''' building Add overload, so Nothing can be passed for them without a conversion.
            ''' </summary>
            Private columnSettleID As Global.System.Data.DataColumn
            
            Private columnSettleGroup As Global.System.Data.DataColumn
            
            Private columnqVoucherID As Global.System.Data.DataColumn
            
            Private columnMasterBuyID As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Passed as Short by the building Add overload, at position 8 of its value array, so
            ''' an omitted value arrives as 0 rather than as a null column.
            ''' </summary>
            Private columnqTranMethod As Global.System.Data.DataColumn
            
            Private columnqFundCode As Global.System.Data.DataColumn
            
            Private columnqCDSAcc As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' The six date columns from here through RevDate take Date parameters in the building
            ''' Add overload; in Visual Basic a Nothing passed for a Date becomes #1/1/0001#, never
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
            ''' TranPrice, fTranRefPrice, WSPrice and WSYTM are passed as Double, while WSProfit and
            ''' WSSettledValue that follow are passed as Decimal; the DataColumn types themselves
            ''' are set where the columns are built.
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
            ''' ExchgRateSF and TranYTM are passed as Double; the face-value and cost columns after
            ''' them are passed as Decimal.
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
            ''' From here to AccFXGnL the columns alternate: each Tran-prefixed column is passed as
            ''' Decimal and each Acc-prefixed column as String, except that SCGrossProceed and
            ''' SCNetProceed are Decimal without an Acc-prefixed partner before them.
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
            ''' The fee and tax columns from BrokerageFee through CustodianFeeFC are all passed as
            ''' Decimal by the building Add overload, so a missing amount can only be given there as
            ''' 0.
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
            
            Private columnCustodianCode As Global.System.Data.DataColumn
            
            Private columnCustDebitGL As Global.System.Data.DataColumn
            
            Private columnCustCreditGL As Global.System.Data.DataColumn
            
            Private columnCustSettleID As Global.System.Data.DataColumn
            
            Private columnCustCurrency As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' SettFlag and ReversalFlag are passed as Short; CrossTrade and ContraTrade further
            ''' down are also Short, while CshRollOverFlag and ShortSellStatus are Integer.
            ''' </summary>
            Private columnSettFlag As Global.System.Data.DataColumn
            
            Private columnReversalFlag As Global.System.Data.DataColumn
            
            Private columnTrialBalanceRef As Global.System.Data.DataColumn
            
            Private columnqMasterID As Global.System.Data.DataColumn
            
            Private columnqEvtDeclareID As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' PurchaseDate, CapProcDate, ProcessDate, LCD and NCD are Date parameters too, so the
            ''' same #1/1/0001# substitution for Nothing applies to them.
            ''' </summary>
            Private columnPurchaseDate As Global.System.Data.DataColumn
            
            Private columnCapProcDate As Global.System.Data.DataColumn
            
            Private columnProcessDate As Global.System.Data.DataColumn
            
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
            ''' DealerKeyInDate and KeyInDate are Date parameters, and DealerKeyInBy and KeyInBy are
            ''' Strings; these four are the last positions in the value array, in that order.
            ''' </summary>
            Private columnDealerKeyInDate As Global.System.Data.DataColumn
            
            Private columnDealerKeyInBy As Global.System.Data.DataColumn
            
            Private columnKeyInDate As Global.System.Data.DataColumn
            
            Private columnKeyInBy As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Handlers must match the signature of
            ''' pDEVLorvoVexPositionTrnSelectRowChangeEventHandler.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event pDEVLorvoVexPositionTrnSelectRowDeleted As pDEVLorvoVexPositionTrnSelectRowChangeEventHandler
            
            ''' <summary>
            ''' Appends a row that the caller has already built and filled. Rows.Add checks the
            ''' table's constraints at this point, so a key clash or a row that belongs to another
            ''' table fails here and not earlier.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overloads Sub AddpDEVLorvoVexPositionTrnSelectRow(ByVal row As pDEVLorvoVexPositionTrnSelectRow)
                ' Rows.Add raises the table's row-changing and row-changed processing for the
                ' added row, so listeners see it only after this call.
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds and appends a row from one argument per column, in column order, and returns
            ''' it so the caller can keep working with the typed row. Value-type parameters cannot
            ''' carry DBNull: a Nothing passed for a Short, Integer, Double or Decimal becomes 0,
            ''' and for a Date becomes #1/1/0001#. A caller that needs a null in such a column has
            ''' to create the row, set that column to DBNull, and use the other overload.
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
                ' NewRow gives a detached row that already has this table's schema and column
                ' defaults, but it is not part of Rows until the Add below.
                Dim rowpDEVLorvoVexPositionTrnSelectRow As pDEVLorvoVexPositionTrnSelectRow = CType(Me.NewRow,pDEVLorvoVexPositionTrnSelectRow)
                ' Positions must match the order of the table's Columns collection, not the order
                ' of the fields above: for example index 0 goes to whatever column is first,
                ' expected to be qEventTrxID, and index 8 to the ninth column, expected to be
                ' qTranMethod. Reordering columns in the schema without reordering this array
                ' silently shifts values into the wrong columns.
                Dim columnValuesArray() As Object = New Object() {qEventTrxID, qTrnCode, qProductType, Remarks, SettleID, SettleGroup, qVoucherID, MasterBuyID, qTranMethod, qFundCode, qCDSAcc, TradeDate, ValueDate, PayDate, MaturityDate, AccDate, RevDate, qAssetAccType, qCPCode, TranPrice, fTranRefPrice, WSPrice, WSYTM, WSProfit, WSSettledValue, SettCurrency, qBankAccNo, PaymentEntity, qStockCode, ContractNote, ExchgRateSF, TranYTM, UnitFaceValue, CummFV, CostSC, CostFC, CummCost, SCGrossProceed, TranSCControl, AccSCControl, SCNetProceed, AccSCNetProceed, TranProceed, AccProceed, TranBuyCapital, AccCapital, TranIncome, AccTI, TranGains, AccGain, TranAmortAccre, AccAmortAccre, TranPreAcq, AccPreAcq, TranExpenses, AccExpenses, TranFXGnL, AccFXGnL, MarriedDeal, BrokerageFee, ClearingFee, StampDuty, OtherFee, VAT, VATF, SalesTax, TransactionLevy, GSTRevCharge, CustodianFeeCC, CustodianFeeFC, CustodianCode, CustDebitGL, CustCreditGL, CustSettleID, CustCurrency, SettFlag, ReversalFlag, TrialBalanceRef, qMasterID, qEvtDeclareID, PurchaseDate, CapProcDate, ProcessDate, CrossTrade, ContraTrade, LCD, NCD, ParcelID, CshRollOverFlag, ShortSellStatus, qInvType, BCC, DealerKeyInDate, DealerKeyInBy, KeyInDate, KeyInBy}
                ' Setting ItemArray assigns values by position and converts each to its column's
                ' data type; a value that cannot be converted throws here, and an array longer
                ' than the column count throws as well.
                rowpDEVLorvoVexPositionTrnSelectRow.ItemArray = columnValuesArray
                ' Constraint checks, such as the primary key, run on this call, so a row with a
                ' duplicate key is rejected here and the row is not returned.
                Me.Rows.Add(rowpDEVLorvoVexPositionTrnSelectRow)
                ' The returned row is the same object now held in Rows, so later edits to it
                ' change the table directly.
                Return rowpDEVLorvoVexPositionTrnSelectRow
            End Function
            
            ''' <summary>
            ''' Looks up a single row by key, the typed form of Rows.Find with a one-value key.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Function FindByqEventTrxID(ByVal qEventTrxID As String) As pDEVLorvoVexPositionTrnSelectRow
                ' Rows.Find compares the given array with the table's primary key columns, so it
                ' works only when the primary key is exactly the one column matching qEventTrxID;
                ' with no primary key it throws. When no row matches, Find returns Nothing and the
                ' CType passes Nothing through, so callers must check for Nothing.
                Return CType(Me.Rows.Find(New Object() {qEventTrxID}),pDEVLorvoVexPositionTrnSelectRow)
            End Function
            
            ''' <summary>
            ''' Returns a copy of the table's structure with no data, typed as the base DataTable as
            ''' the override requires.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' MyBase.Clone makes the new table through CreateInstance and copies columns and
                ' constraints into it, so the cast to the typed class succeeds.
                Dim cln As pDEVLorvoVexPositionTrnSelectDataTable = CType(MyBase.Clone,pDEVLorvoVexPositionTrnSelectDataTable)
                ' The copy has its own DataColumn objects, so its cached column fields must be
                ' re-bound by name; without this call they would not refer to the clone's columns
                ' and typed access on the clone would fail.
                cln.InitVars
                ' Rows are not copied; callers who also need the data must import or copy rows
                ' into the clone themselves.
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' Base DataTable operations that need a new table of the same kind, such as Clone,
                ' call this. Returning the typed class keeps their result castable to
                ' pDEVLorvoVexPositionTrnSelectDataTable.
                Return New pDEVLorvoVexPositionTrnSelectDataTable()
            End Function
            
            ''' <summary>
            ''' Re-binds every cached column field to the column of the same name in the current
            ''' Columns collection. It must run after the columns exist and again whenever the
            ''' collection is replaced, as in Clone. Friend access lets code elsewhere in the
            ''' assembly, such as the enclosing dataset, call it after loading or rebuilding the
            ''' schema.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Friend Sub InitVars()
                ' Columns looked up by a name that does not exist return Nothing rather than
                ' throwing, so a renamed column leaves its field Nothing and the failure only
                ' shows up later when that field is used.
                Me.columnqEventTrxID = MyBase.Columns("qEventTrxID")
                Me.columnqTrnCode = MyBase.Columns("qTrnCode")
                Me.columnqProductType = MyBase.Columns("qProductType")
                Me.columnRemarks = MyBase.Columns("Remarks")
                Me.columnSettleID = MyBase.Columns("SettleID")
                Me.columnSettleGroup = MyBase.Columns("SettleGroup")
                Me.columnqVoucherID = MyBase.Columns("qVoucherID")
                Me.columnMasterBuyID = MyBase.Columns("MasterBuyID")
                ' qTranMethod keeps its lookup name exactly as written; the name string here and
                ' the column name in the schema have to change together.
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
                ' For each Tran/Acc pair, both halves are bound independently, so dropping one
                ' half from the schema leaves only that field Nothing.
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
                ' SettFlag and ReversalFlag are bound like the other flag columns; no check here
                ' verifies that a column has the data type the Add overload passes in.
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
                ' CshRollOverFlag and ShortSellStatus are the only columns passed as Integer by
                ' the building Add overload, so any schema change to them must agree with that
                ' parameter type.
                Me.columnCshRollOverFlag = MyBase.Columns("CshRollOverFlag")
                Me.columnShortSellStatus = MyBase.Columns("ShortSellStatus")
                Me.columnqInvType = MyBase.Columns("qInvType")
                Me.columnBCC = MyBase.Columns("BCC")
                Me.columnDealerKeyInDate = MyBase.Columns("DealerKeyInDate")
                Me.columnDealerKeyInBy = MyBase.Columns("DealerKeyInBy")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                ' KeyInBy is bound last, matching its last position in the value array of the
                ' building Add overload; a new column needs a field, a lookup here and a slot in
                ' that array.
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            End Sub
        End Class
        
    End Class
    
End Namespace
