' Defines a typed table of position transaction rows inside a typed DataSet: it appends a fully
' populated row in one call, finds a row by a single key value, and clones itself without losing
' its typed column fields. AddLorvoVexPositionTrnRow builds a detached row, fills every column
' positionally and attaches it, so the argument order has to follow the table's column order.
' Clone relies on CreateInstance to produce a table of this same type, then calls InitVars so the
' copy's cached column fields point at its own columns. InitVars is the shared step that refreshes
' those cached DataColumn fields by name.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Namespace RS_WelneRio
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class LorvoVexPositionTrnDataTable
            Inherits Global.System.Data.TypedTableBase(Of LorvoVexPositionTrnRow)
            
            ''' <summary>
            ''' Builds a complete row from one argument per column and attaches it to the table,
            ''' returning the attached row. Dates and numbers are value types, so this overload
            ''' cannot leave them as DBNull: a Date passed as Nothing arrives as Date.MinValue and
            ''' is stored as that date. Callers that need null dates or amounts must set them on the
            ''' row separately.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddLorvoVexPositionTrnRow(ByVal qEventTrxID As String, ByVal qTrnCode As String, ByVal qProductType As String, ByVal Remarks As String, ByVal SettleID As String, ByVal SettleGroup As String, ByVal qVoucherID As String, ByVal MasterBuyID As String, ByVal qTranMethod As Short, ByVal qFundCode As String, ByVal qCDSAcc As String, ByVal TradeDate As Date, ByVal ValueDate As Date, ByVal PayDate As Date, ByVal MaturityDate As Date, ByVal AccDate As Date, ByVal RevDate As Date, ByVal qAssetAccType As String, ByVal qCPCode As String, ByVal TranPrice As Double, ByVal fTranRefPrice As Double, ByVal WSPrice As Double, ByVal WSYTM As Double, ByVal WSProfit As Decimal, ByVal WSSettledValue As Decimal, ByVal SettCurrency As String, ByVal qBankAccNo As String, ByVal PaymentEntity As String, ByVal qStockCode As String, ByVal ContractNote As String, ByVal ExchgRateSF As Double, ByVal TranYTM As Double, ByVal SellYTM As Double, ByVal AmortYTM As Double, ByVal UnitFaceValue As Decimal, ByVal CummFV As Decimal, ByVal BaseMasterUnits As Decimal, ByVal ExFaceValue As Decimal, ByVal CostSC As Decimal, ByVal CostFC As Decimal, ByVal CummCost As Decimal, ByVal SettMode As String, ByVal SCGrossProceed As Decimal, ByVal SCTranNetProceed As Decimal, ByVal SCNetInvAmt As Decimal, ByVal TranSCControl As Decimal, ByVal AccSCControl As String, ByVal SCNetProceed As Decimal, ByVal AccSCNetProceed As String, ByVal TranProceed As Decimal, ByVal AccProceed As String, ByVal TranBuyCapital As Decimal, ByVal AccCapital As String, ByVal TranIncome As Decimal, ByVal AccTI As String, ByVal TranGains As Decimal, ByVal AccGain As String, ByVal TranAmortAccre As Decimal, ByVal AccAmortAccre As String, ByVal TranPreAcq As Decimal, ByVal AccPreAcq As String, ByVal TranExpenses As Decimal, ByVal AccExpenses As String, ByVal TranFXGnL As Decimal, ByVal AccFXGnL As String, ByVal MarriedDeal As String, ByVal BrokerageFee As Decimal, ByVal ClearingFee As Decimal, ByVal StampDuty As Decimal, ByVal OtherFee As Decimal, ByVal VAT As Decimal, ByVal VATF As Decimal, ByVal SalesTax As Decimal, ByVal TransactionLevy As Decimal, ByVal GSTRevCharge As Decimal, ByVal CustodianFeeCC As Decimal, ByVal CustodianFeeFC As Decimal, ByVal CustodianCode As String, ByVal CustDebitGL As String, ByVal CustCreditGL As String, ByVal CustSettleID As String, ByVal CustCurrency As String, ByVal SettFlag As Short, ByVal ReversalFlag As Short, ByVal TrialBalanceRef As String, ByVal qMasterID As String, ByVal qEvtDeclareID As String, ByVal PurchaseDate As Date, ByVal CapProcDate As Date, ByVal ProcessDate As Date, ByVal CrossTrade As Short, ByVal ContraTrade As Short, ByVal LCD As Date, ByVal NCD As Date, ByVal ParcelID As String, ByVal SellParcelID As String, ByVal CshRollOverFlag As Integer, ByVal ShortSellStatus As Integer, ByVal qInvType As String, ByVal BCC As String, ByVal CshTrnAccruedValuation As Integer, ByVal ParcelAveFlag As String, ByVal ZeroRatePriceOK As String, ByVal ValMethod As String, ByVal RecalcTran As Short, ByVal UPFrCharRate As Double, ByVal UPFrCharAmt As Decimal, ByVal CpgUpFrAmt As Decimal, ByVal BaseCommRate As Double, ByVal BaseCommAmt As Decimal, ByVal CpgCommAmt As Decimal, ByVal ServiceFee As Decimal, ByVal ReleaseControl As String, ByVal HWM As Double, ByVal qAgentCode As String, ByVal DealerKeyInDate As Date, ByVal DealerKeyInBy As String, ByVal KeyInDate As Date, ByVal KeyInBy As String, ByVal TotalComm As Decimal, ByVal SubProductType As String) As LorvoVexPositionTrnRow
                ' NewRow gives a detached row that already holds the schema defaults. The cast
                ' only succeeds if this table builds LorvoVexPositionTrnRow instances; any other row
                ' type raises InvalidCastException here, before anything is added.
                Dim rowLorvoVexPositionTrnRow As LorvoVexPositionTrnRow = CType(Me.NewRow,LorvoVexPositionTrnRow)
                ' Element positions here, not parameter names, decide which column each value
                ' lands in. Element 0 goes to the first column, element 1 to the second, and so
                ' on. If a column is inserted or reordered in the schema, this array must be
                ' reordered to match, or values silently shift into neighbouring columns or fail
                ' type conversion.
                Dim columnValuesArray() As Object = New Object() {qEventTrxID, qTrnCode, qProductType, Remarks, SettleID, SettleGroup, qVoucherID, MasterBuyID, qTranMethod, qFundCode, qCDSAcc, TradeDate, ValueDate, PayDate, MaturityDate, AccDate, RevDate, qAssetAccType, qCPCode, TranPrice, fTranRefPrice, WSPrice, WSYTM, WSProfit, WSSettledValue, SettCurrency, qBankAccNo, PaymentEntity, qStockCode, ContractNote, ExchgRateSF, TranYTM, SellYTM, AmortYTM, UnitFaceValue, CummFV, BaseMasterUnits, ExFaceValue, CostSC, CostFC, CummCost, SettMode, SCGrossProceed, SCTranNetProceed, SCNetInvAmt, TranSCControl, AccSCControl, SCNetProceed, AccSCNetProceed, TranProceed, AccProceed, TranBuyCapital, AccCapital, TranIncome, AccTI, TranGains, AccGain, TranAmortAccre, AccAmortAccre, TranPreAcq, AccPreAcq, TranExpenses, AccExpenses, TranFXGnL, AccFXGnL, MarriedDeal, BrokerageFee, ClearingFee, StampDuty, OtherFee, VAT, VATF, SalesTax, TransactionLevy, GSTRevCharge, CustodianFeeCC, CustodianFeeFC, CustodianCode, CustDebitGL, CustCreditGL, CustSettleID, CustCurrency, SettFlag, ReversalFlag, TrialBalanceRef, qMasterID, qEvtDeclareID, PurchaseDate, CapProcDate, ProcessDate, CrossTrade, ContraTrade, LCD, NCD, ParcelID, SellParcelID, CshRollOverFlag, ShortSellStatus, qInvType, BCC, CshTrnAccruedValuation, ParcelAveFlag, ZeroRatePriceOK, ValMethod, RecalcTran, UPFrCharRate, UPFrCharAmt, CpgUpFrAmt, BaseCommRate, BaseCommAmt, CpgCommAmt, ServiceFee, ReleaseControl, HWM, qAgentCode, DealerKeyInDate, DealerKeyInBy, KeyInDate, KeyInBy, TotalComm, SubProductType}
                ' Assigning ItemArray writes each element into the column at the same index and
                ' converts it to that column's type. An array longer than the column count raises
                ' an exception. A Nothing element, such as a String argument passed as Nothing,
                ' leaves that column at the default that NewRow gave it.
                rowLorvoVexPositionTrnRow.ItemArray = columnValuesArray
                ' Attaching the row is when table constraints are checked. If qEventTrxID is the
                ' primary key, a second Add with the same value, for example "E1" twice, raises
                ' ConstraintException and the row stays detached. A successful add marks the row
                ' as Added for later change tracking.
                Me.Rows.Add(rowLorvoVexPositionTrnRow)
                ' The returned object is the attached instance itself, so later edits through it
                ' change the table's data directly.
                Return rowLorvoVexPositionTrnRow
            End Function
            
            ''' <summary>
            ''' Looks up a row by the table's primary key and returns Nothing when no row matches,
            ''' rather than throwing. After adding a row with qEventTrxID "E1", a lookup of "E1"
            ''' returns that same row object.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqEventTrxID(ByVal qEventTrxID As String) As LorvoVexPositionTrnRow
                ' Rows.Find needs a primary key defined on the table. A key made of more than one
                ' column would reject this single-value array, and a table with no key throws.
                ' Casting a Nothing result with CType still yields Nothing.
                Return CType(Me.Rows.Find(New Object() {qEventTrxID}),LorvoVexPositionTrnRow)
            End Function
            
            ''' <summary>
            ''' Copies the schema but no data, and returns a table whose typed column fields are
            ''' usable.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' MyBase.Clone creates the new table through CreateInstance, which is why this
                ' cast to the typed table succeeds.
                Dim cln As LorvoVexPositionTrnDataTable = CType(MyBase.Clone,LorvoVexPositionTrnDataTable)
                ' The clone has its own DataColumn objects. Rebinding the cached fields makes its
                ' typed accessors read those columns instead of leaving them unset or pointing
                ' elsewhere.
                cln.InitVars
                ' The returned table is typed as DataTable only because of the override signature.
                ' Callers cast it back to LorvoVexPositionTrnDataTable.
                Return cln
            End Function
            
            ''' <summary>
            ''' The base DataTable calls this when it needs a new empty table of the same kind, as
            ''' in Clone above.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' Returning a plain DataTable here would make the cast in Clone fail with
                ' InvalidCastException.
                Return New LorvoVexPositionTrnDataTable()
            End Function
            
            ''' <summary>
            ''' Refreshes every cached column field from the current Columns collection by name. It
            ''' must run again whenever this instance gets a new set of columns, as Clone does. A
            ''' name not found in the collection leaves that field as Nothing, so the mistake only
            ''' surfaces later, when that typed column is used.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Lookups are by name, so the order of these assignments does not need to follow
                ' the column order that the ItemArray in AddLorvoVexPositionTrnRow depends on.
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
                ' The date columns bound here receive Date values from AddLorvoVexPositionTrnRow,
                ' never Nothing, unless they are later set to null on the row.
                Me.columnTradeDate = MyBase.Columns("TradeDate")
                Me.columnValueDate = MyBase.Columns("ValueDate")
                Me.columnPayDate = MyBase.Columns("PayDate")
                Me.columnMaturityDate = MyBase.Columns("MaturityDate")
                Me.columnAccDate = MyBase.Columns("AccDate")
                Me.columnRevDate = MyBase.Columns("RevDate")
                Me.columnqAssetAccType = MyBase.Columns("qAssetAccType")
                Me.columnqCPCode = MyBase.Columns("qCPCode")
                ' Price and yield columns correspond to Double parameters in
                ' AddLorvoVexPositionTrnRow, while money amounts further down correspond to
                ' Decimal parameters. Keeping those types apart avoids rounding drift in the
                ' amounts.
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
                Me.columnSellYTM = MyBase.Columns("SellYTM")
                Me.columnAmortYTM = MyBase.Columns("AmortYTM")
                Me.columnUnitFaceValue = MyBase.Columns("UnitFaceValue")
                Me.columnCummFV = MyBase.Columns("CummFV")
                Me.columnBaseMasterUnits = MyBase.Columns("BaseMasterUnits")
                Me.columnExFaceValue = MyBase.Columns("ExFaceValue")
                Me.columnCostSC = MyBase.Columns("CostSC")
                Me.columnCostFC = MyBase.Columns("CostFC")
                Me.columnCummCost = MyBase.Columns("CummCost")
                Me.columnSettMode = MyBase.Columns("SettMode")
                Me.columnSCGrossProceed = MyBase.Columns("SCGrossProceed")
                Me.columnSCTranNetProceed = MyBase.Columns("SCTranNetProceed")
                Me.columnSCNetInvAmt = MyBase.Columns("SCNetInvAmt")
                Me.columnTranSCControl = MyBase.Columns("TranSCControl")
                Me.columnAccSCControl = MyBase.Columns("AccSCControl")
                Me.columnSCNetProceed = MyBase.Columns("SCNetProceed")
                Me.columnAccSCNetProceed = MyBase.Columns("AccSCNetProceed")
                ' From here the columns largely come in pairs: a Tran amount passed as Decimal,
                ' followed by an Acc value passed as String. Renaming one member of a pair means
                ' updating both this list and the argument array in AddLorvoVexPositionTrnRow.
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
                ' The fee and tax columns are each a separate Decimal argument in
                ' AddLorvoVexPositionTrnRow, so a new fee column needs a parameter, an array
                ' element in column position and a binding here.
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
                ' SettFlag and ReversalFlag take Short arguments in AddLorvoVexPositionTrnRow,
                ' whereas CshRollOverFlag and ShortSellStatus further down take Integer.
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
                ' LCD and NCD are bound by these exact names, and their fields are only as
                ' reliable as the schema's column names.
                Me.columnLCD = MyBase.Columns("LCD")
                Me.columnNCD = MyBase.Columns("NCD")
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
                Me.columnRecalcTran = MyBase.Columns("RecalcTran")
                ' Rates such as UPFrCharRate and BaseCommRate are Double arguments, and the
                ' matching amounts are Decimal.
                Me.columnUPFrCharRate = MyBase.Columns("UPFrCharRate")
                Me.columnUPFrCharAmt = MyBase.Columns("UPFrCharAmt")
                Me.columnCpgUpFrAmt = MyBase.Columns("CpgUpFrAmt")
                Me.columnBaseCommRate = MyBase.Columns("BaseCommRate")
                Me.columnBaseCommAmt = MyBase.Columns("BaseCommAmt")
                Me.columnCpgCommAmt = MyBase.Columns("CpgCommAmt")
                Me.columnServiceFee = MyBase.Columns("ServiceFee")
                Me.columnReleaseControl = MyBase.Columns("ReleaseControl")
                Me.columnHWM = MyBase.Columns("HWM")
                Me.columnqAgentCode = MyBase.Columns("qAgentCode")
                ' The key-in date and by-user pairs are ordinary columns. Nothing in this class
                ' fills them automatically, so AddLorvoVexPositionTrnRow callers supply them
                ' explicitly.
                Me.columnDealerKeyInDate = MyBase.Columns("DealerKeyInDate")
                Me.columnDealerKeyInBy = MyBase.Columns("DealerKeyInBy")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
                Me.columnTotalComm = MyBase.Columns("TotalComm")
                ' SubProductType is both the last binding here and the last element of the
                ' argument array in AddLorvoVexPositionTrnRow. A column added to the schema needs
                ' matching entries in both places.
                Me.columnSubProductType = MyBase.Columns("SubProductType")
            End Sub
            
        End Class
        
    End Class
    
End Namespace
