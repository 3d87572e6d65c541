' Defines part of the typed table LorvoVexPositionTrnDataTable inside the DsProGenBo DataSet. It
' covers four jobs: building and appending a complete row from one argument per column, looking a
' row up by qEventTrxID, cloning the table, and caching each DataColumn in a typed field. Rows
' enter through AddLorvoVexPositionTrnRow, which depends on the column order in the Columns
' collection. FindByqEventTrxID depends on the table having a single-column primary key. Clone
' relies on CreateInstance to produce this subclass and then on InitVars to rebind the column
' fields, so InitVars has to run whenever the table's DataColumn objects are replaced.
Namespace RS_Accounting
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class LorvoVexPositionTrnDataTable
        Inherits Global.System.Data.TypedTableBase(Of LorvoVexPositionTrnRow)
        
        ''' <summary>
        ''' Builds a row, fills every column in one assignment, appends it to the table and returns
        ''' it. The date, numeric and flag parameters are value types, so this overload always
        ''' stores a concrete value in those columns and cannot leave them DBNull.
        ''' DebuggerNonUserCode makes the debugger treat this and the members below as non-user
        ''' code. GeneratedCode marks them as produced by the typed DataSet generator.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddLorvoVexPositionTrnRow(ByVal qEventTrxID As String, ByVal qTrnCode As String, ByVal qProductType As String, ByVal Remarks As String, ByVal SettleID As String, ByVal SettleGroup As String, ByVal qVoucherID As String, ByVal MasterBuyID As String, ByVal qTranMethod As Short, ByVal qFundCode As String, ByVal qCDSAcc As String, ByVal TradeDate As Date, ByVal ValueDate As Date, ByVal PayDate As Date, ByVal MaturityDate As Date, ByVal AccDate As Date, ByVal RevDate As Date, ByVal qAssetAccType As String, ByVal qCPCode As String, ByVal TranPrice As Double, ByVal fTranRefPrice As Double, ByVal WSPrice As Double, ByVal WSYTM As Double, ByVal WSProfit As Decimal, ByVal WSSettledValue As Decimal, ByVal SettCurrency As String, ByVal qBankAccNo As String, ByVal PaymentEntity As String, ByVal qStockCode As String, ByVal ContractNote As String, ByVal ExchgRateSF As Double, ByVal TranYTM As Double, ByVal SellYTM As Double, ByVal AmortYTM As Double, ByVal UnitFaceValue As Decimal, ByVal CummFV As Decimal, ByVal BaseMasterUnits As Decimal, ByVal ExFaceValue As Decimal, ByVal CostSC As Decimal, ByVal CostFC As Decimal, ByVal CummCost As Decimal, ByVal SettMode As String, ByVal SCGrossProceed As Decimal, ByVal SCTranNetProceed As Decimal, ByVal SCNetInvAmt As Decimal, ByVal TranSCControl As Decimal, ByVal AccSCControl As String, ByVal SCNetProceed As Decimal, ByVal AccSCNetProceed As String, ByVal TranProceed As Decimal, ByVal AccProceed As String, ByVal TranBuyCapital As Decimal, ByVal AccCapital As String, ByVal TranIncome As Decimal, ByVal AccTI As String, ByVal TranGains As Decimal, ByVal AccGain As String, ByVal TranAmortAccre As Decimal, ByVal AccAmortAccre As String, ByVal TranPreAcq As Decimal, ByVal AccPreAcq As String, ByVal TranExpenses As Decimal, ByVal AccExpenses As String, ByVal TranFXGnL As Decimal, ByVal AccFXGnL As String, ByVal MarriedDeal As String, ByVal BrokerageFee As Decimal, ByVal ClearingFee As Decimal, ByVal StampDuty As Decimal, ByVal OtherFee As Decimal, ByVal VAT As Decimal, ByVal VATF As Decimal, ByVal SalesTax As Decimal, ByVal TransactionLevy As Decimal, ByVal GSTRevCharge As Decimal, ByVal CustodianFeeCC As Decimal, ByVal CustodianFeeFC As Decimal, ByVal CustodianCode As String, ByVal CustDebitGL As String, ByVal CustCreditGL As String, ByVal CustSettleID As String, ByVal CustCurrency As String, ByVal SettFlag As Short, ByVal ReversalFlag As Short, ByVal TrialBalanceRef As String, ByVal qMasterID As String, ByVal qEvtDeclareID As String, ByVal PurchaseDate As Date, ByVal CapProcDate As Date, ByVal ProcessDate As Date, ByVal CrossTrade As Short, ByVal ContraTrade As Short, ByVal LCD As Date, ByVal NCD As Date, ByVal ParcelID As String, ByVal SellParcelID As String, ByVal CshRollOverFlag As Integer, ByVal ShortSellStatus As Integer, ByVal qInvType As String, ByVal BCC As String, ByVal CshTrnAccruedValuation As Integer, ByVal ParcelAveFlag As String, ByVal ZeroRatePriceOK As String, ByVal ValMethod As String, ByVal RecalcTran As Short, ByVal UPFrCharRate As Double, ByVal UPFrCharAmt As Decimal, ByVal CpgUpFrAmt As Decimal, ByVal BaseCommRate As Double, ByVal BaseCommAmt As Decimal, ByVal CpgCommAmt As Decimal, ByVal ServiceFee As Decimal, ByVal ReleaseControl As String, ByVal HWM As Double, ByVal qAgentCode As String, ByVal DealerKeyInDate As Date, ByVal DealerKeyInBy As String, ByVal KeyInDate As Date, ByVal KeyInBy As String, ByVal TotalComm As Decimal, ByVal SubProductType As String) As LorvoVexPositionTrnRow
            ' NewRow creates a detached row shaped by this table's schema and filled with column
            ' defaults. It stays out of Rows until the Add below. The CType assumes the table
            ' produces LorvoVexPositionTrnRow instances; any other row type would throw
            ' InvalidCastException.
            Dim rowLorvoVexPositionTrnRow As LorvoVexPositionTrnRow = CType(Me.NewRow,LorvoVexPositionTrnRow)
            ' ItemArray is positional, so element N goes into column N of the Columns collection,
            ' not into the column whose name matches the parameter. Swapping TradeDate and
            ' ValueDate here would compile and silently store each date in the other's column,
            ' because both are Date. A new column needs an element at exactly its column index,
            ' and an array longer than the column count makes the ItemArray assignment throw
            ' ArgumentException.
            Dim columnValuesArray() As Object = New Object() {qEventTrxID, qTrnCode, qProductType, Remarks, SettleID, SettleGroup, qVoucherID, MasterBuyID, qTranMethod, qFundCode, qCDSAcc, TradeDate, ValueDate, PayDate, MaturityDate, AccDate, RevDate, qAssetAccType, qCPCode, TranPrice, fTranRefPrice, WSPrice, WSYTM, WSProfit, WSSettledValue, SettCurrency, qBankAccNo, PaymentEntity, qStockCode, ContractNote, ExchgRateSF, TranYTM, SellYTM, AmortYTM, UnitFaceValue, CummFV, BaseMasterUnits, ExFaceValue, CostSC, CostFC, CummCost, SettMode, SCGrossProceed, SCTranNetProceed, SCNetInvAmt, TranSCControl, AccSCControl, SCNetProceed, AccSCNetProceed, TranProceed, AccProceed, TranBuyCapital, AccCapital, TranIncome, AccTI, TranGains, AccGain, TranAmortAccre, AccAmortAccre, TranPreAcq, AccPreAcq, TranExpenses, AccExpenses, TranFXGnL, AccFXGnL, MarriedDeal, BrokerageFee, ClearingFee, StampDuty, OtherFee, VAT, VATF, SalesTax, TransactionLevy, GSTRevCharge, CustodianFeeCC, CustodianFeeFC, CustodianCode, CustDebitGL, CustCreditGL, CustSettleID, CustCurrency, SettFlag, ReversalFlag, TrialBalanceRef, qMasterID, qEvtDeclareID, PurchaseDate, CapProcDate, ProcessDate, CrossTrade, ContraTrade, LCD, NCD, ParcelID, SellParcelID, CshRollOverFlag, ShortSellStatus, qInvType, BCC, CshTrnAccruedValuation, ParcelAveFlag, ZeroRatePriceOK, ValMethod, RecalcTran, UPFrCharRate, UPFrCharAmt, CpgUpFrAmt, BaseCommRate, BaseCommAmt, CpgCommAmt, ServiceFee, ReleaseControl, HWM, qAgentCode, DealerKeyInDate, DealerKeyInBy, KeyInDate, KeyInBy, TotalComm, SubProductType}
            ' Each element is converted to its column's DataType during this assignment, so a
            ' value that cannot be converted fails here. Key uniqueness is checked only when the
            ' row joins the table on the next line.
            rowLorvoVexPositionTrnRow.ItemArray = columnValuesArray
            ' Attaching sets the row state to Added and raises the table's row-change events. If a
            ' primary key or unique constraint covers qEventTrxID and constraints are enforced, a
            ' repeated key throws ConstraintException and the row is not added.
            Me.Rows.Add(rowLorvoVexPositionTrnRow)
            ' The returned row is the attached instance itself, so later edits through it change
            ' the table's data directly.
            Return rowLorvoVexPositionTrnRow
        End Function
        
        ''' <summary>
        ''' Returns the row whose key equals qEventTrxID, or Nothing when no row matches, so callers
        ''' must test the result before use. Rows.Find throws MissingPrimaryKeyException if the
        ''' table has no primary key. The one-element array only fits a key made of a single column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqEventTrxID(ByVal qEventTrxID As String) As LorvoVexPositionTrnRow
            ' CType of Nothing yields Nothing rather than throwing, so a miss passes straight
            ' through to the caller.
            Return CType(Me.Rows.Find(New Object() {qEventTrxID}),LorvoVexPositionTrnRow)
        End Function
        
        ''' <summary>
        ''' Produces an empty table with the same columns, constraints and key but none of the rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone obtains its new table through CreateInstance, which is why this cast
            ' to the subclass succeeds. The copy gets its own DataColumn objects, distinct from
            ' this table's.
            Dim cln As LorvoVexPositionTrnDataTable = CType(MyBase.Clone,LorvoVexPositionTrnDataTable)
            ' Rebinds the typed column fields to the clone's own DataColumn objects. Without this,
            ' the clone's fields would not track the columns it actually holds, and typed column
            ' access on the copy would go wrong.
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' The base DataTable calls this factory whenever it needs a fresh empty table of the same
        ''' kind, as in Clone above. Returning the subclass keeps typed members such as
        ''' FindByqEventTrxID available on copies.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New LorvoVexPositionTrnDataTable()
        End Function
        
        ''' <summary>
        ''' Looks up each column by name and stores it in the matching field used by the typed row
        ''' and column members. Friend scope lets other code in this assembly rebind the fields
        ''' after the column objects change, as Clone does.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' The string indexer of the Columns collection returns Nothing when no column has that
            ' name. A renamed or missing column therefore leaves its field Nothing here, and the
            ' failure surfaces only later when that field is used. Because lookup is by name, the
            ' order of these assignments does not matter, unlike the positional value array in
            ' AddLorvoVexPositionTrnRow.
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
            Me.columnDealerKeyInDate = MyBase.Columns("DealerKeyInDate")
            Me.columnDealerKeyInBy = MyBase.Columns("DealerKeyInBy")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            Me.columnTotalComm = MyBase.Columns("TotalComm")
            ' SubProductType closes the list, just as it is the final element of the value array
            ' in AddLorvoVexPositionTrnRow. A column added to the table needs both an assignment
            ' here and an element at the right position in that array.
            Me.columnSubProductType = MyBase.Columns("SubProductType")
        End Sub
        
    End Class
    
End Class
End Namespace
