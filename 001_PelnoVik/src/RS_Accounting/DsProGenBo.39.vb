' Holds part of a typed ADO.NET table for a position-transaction view inside the DsProGenBo
' dataset. The table has 95 named columns. Callers add rows with one positional call that fills
' every column at once. They look up a row by its qEventTrxID key value. Clone and CreateInstance
' let the base DataTable build typed copies. InitVars then binds the cached column fields to the
' copy's own Columns collection. InitVars is Friend and looks columns up by name, so any renamed
' or missing schema column leaves its field as Nothing.
Option Strict Off
Option Explicit On

Namespace RS_Accounting
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class v_LorvoVexPositionTrnDataTable
        Inherits Global.System.Data.TypedTableBase(Of v_LorvoVexPositionTrnRow)
        
        ''' <summary>
        ''' Builds, fills and attaches a row in one step, then returns it so the caller can keep
        ''' editing it. The parameters are positional and must stay in the table's column order.
        ''' Parameters such as qTranMethod, TradeDate, TranPrice or VAT are value types, so they
        ''' cannot carry Nothing as null. A caller who omits a value gets that type's default, so
        ''' this overload cannot put DBNull into those columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Addv_LorvoVexPositionTrnRow( _
                    qEventTrxID As String,  _
                    qTrnCode As String,  _
                    qProductType As String,  _
                    SettleID As String,  _
                    SettleGroup As String,  _
                    MasterBuyID As String,  _
                    qTranMethod As Short,  _
                    qFundCode As String,  _
                    qCDSAcc As String,  _
                    TradeDate As Date,  _
                    ValueDate As Date,  _
                    PayDate As Date,  _
                    MaturityDate As Date,  _
                    AccDate As Date,  _
                    qAssetAccType As String,  _
                    qCPCode As String,  _
                    TranPrice As Double,  _
                    fTranRefPrice As Double,  _
                    SettCurrency As String,  _
                    PaymentEntity As String,  _
                    qStockCode As String,  _
                    ContractNote As String,  _
                    ExchgRateSF As Double,  _
                    TranYTM As Double,  _
                    UnitFaceValue As Decimal,  _
                    CummFV As Decimal,  _
                    CostSC As Decimal,  _
                    CostFC As Decimal,  _
                    CummCost As Decimal,  _
                    SCGrossProceed As Decimal,  _
                    SCNetProceed As Decimal,  _
                    AccSCNetProceed As String,  _
                    TranProceed As Decimal,  _
                    AccProceed As String,  _
                    TranBuyCapital As Decimal,  _
                    AccCapital As String,  _
                    TranIncome As Decimal,  _
                    AccTI As String,  _
                    TranGains As Decimal,  _
                    AccGain As String,  _
                    TranAmortAccre As Decimal,  _
                    AccAmortAccre As String,  _
                    TranExpenses As Decimal,  _
                    AccExpenses As String,  _
                    TranFXGnL As Decimal,  _
                    AccFXGnL As String,  _
                    MarriedDeal As String,  _
                    BrokerageFee As Decimal,  _
                    ClearingFee As Decimal,  _
                    StampDuty As Decimal,  _
                    CustodianFeeCC As Decimal,  _
                    CustodianFeeFC As Decimal,  _
                    CustodianCode As String,  _
                    CustDebitGL As String,  _
                    CustCreditGL As String,  _
                    CustSettleID As String,  _
                    CustCurrency As String,  _
                    SettFlag As Short,  _
                    ReversalFlag As Short,  _
                    TrialBalanceRef As String,  _
                    CapProcDate As Date,  _
                    ProcessDate As Date,  _
                    DealerKeyInDate As Date,  _
                    DealerKeyInBy As String,  _
                    KeyInDate As Date,  _
                    KeyInBy As String,  _
                    FundName As String,  _
                    StockCurrency As String,  _
                    StockName As String,  _
                    PlaceFlag As Short,  _
                    UTFlag As Short,  _
                    FundCurrency As String,  _
                    SettleTrnAccDt As Date,  _
                    Description As String,  _
                    CPName As String,  _
                    qCountry As String,  _
                    qAssetClass As String,  _
                    qManagerCode As String,  _
                    PurchaseDate As Date,  _
                    qKLSESector As Short,  _
                    CshTypeDesc As String,  _
                    RevDate As Date,  _
                    qIssuerCode As String,  _
                    CrossTrade As Short,  _
                    ListedFlag As Short,  _
                    StockCycle As Integer,  _
                    TranSCControl As Decimal,  _
                    AccSCControl As String,  _
                    qBankAccNo As String,  _
                    TranPreAcq As Decimal,  _
                    AccPreAcq As String,  _
                    VAT As Decimal,  _
                    GSTRevCharge As Decimal,  _
                    KLSESectorName As String,  _
                    InternalSectorName As String) As v_LorvoVexPositionTrnRow
            ' NewRow gives a detached row that already uses this table's schema. The CType only
            ' succeeds because the table creates rows of the typed row class.
            Dim rowv_LorvoVexPositionTrnRow As v_LorvoVexPositionTrnRow = CType(Me.NewRow,v_LorvoVexPositionTrnRow)
            ' Element order is what maps each argument to a column. For example, TradeDate is the
            ' tenth element (index 9), so it lands in whichever column sits at ordinal 9.
            ' Reordering parameters or columns silently moves values between fields. A String
            ' argument passed as Nothing becomes a null element here.
            Dim columnValuesArray() As Object = New Object() {qEventTrxID, qTrnCode, qProductType, SettleID, SettleGroup, MasterBuyID, qTranMethod, qFundCode, qCDSAcc, TradeDate, ValueDate, PayDate, MaturityDate, AccDate, qAssetAccType, qCPCode, TranPrice, fTranRefPrice, SettCurrency, PaymentEntity, qStockCode, ContractNote, ExchgRateSF, TranYTM, UnitFaceValue, CummFV, CostSC, CostFC, CummCost, SCGrossProceed, SCNetProceed, AccSCNetProceed, TranProceed, AccProceed, TranBuyCapital, AccCapital, TranIncome, AccTI, TranGains, AccGain, TranAmortAccre, AccAmortAccre, TranExpenses, AccExpenses, TranFXGnL, AccFXGnL, MarriedDeal, BrokerageFee, ClearingFee, StampDuty, CustodianFeeCC, CustodianFeeFC, CustodianCode, CustDebitGL, CustCreditGL, CustSettleID, CustCurrency, SettFlag, ReversalFlag, TrialBalanceRef, CapProcDate, ProcessDate, DealerKeyInDate, DealerKeyInBy, KeyInDate, KeyInBy, FundName, StockCurrency, StockName, PlaceFlag, UTFlag, FundCurrency, SettleTrnAccDt, Description, CPName, qCountry, qAssetClass, qManagerCode, PurchaseDate, qKLSESector, CshTypeDesc, RevDate, qIssuerCode, CrossTrade, ListedFlag, StockCycle, TranSCControl, AccSCControl, qBankAccNo, TranPreAcq, AccPreAcq, VAT, GSTRevCharge, KLSESectorName, InternalSectorName}
            ' Assigning ItemArray writes all values in one pass and converts each one to its
            ' column's data type. A failed conversion throws, and an array with more elements than
            ' the table has columns throws. A null element is treated as "no value", so that
            ' column keeps its default instead of getting DBNull.
            rowv_LorvoVexPositionTrnRow.ItemArray = columnValuesArray
            ' The row joins the table only here. This is when constraints such as unique keys are
            ' checked, so a duplicate key fails at this call and not earlier. The row state
            ' becomes Added.
            Me.Rows.Add(rowv_LorvoVexPositionTrnRow)
            ' The returned reference is the same object now held in Rows. Changes made through it
            ' after the call affect the stored row directly.
            Return rowv_LorvoVexPositionTrnRow
        End Function
        
        ''' <summary>
        ''' Fetches the row for one qEventTrxID value. This is the lookup to use after loading,
        ''' instead of scanning Rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqEventTrxID(qEventTrxID As String) As v_LorvoVexPositionTrnRow
            ' Rows.Find searches on the table's primary key, passed as a one-element key array. It
            ' returns Nothing when no row matches, which callers must check before using the
            ' result. It throws if the table has no primary key defined. A key made of more than
            ' one column would make this single-value array the wrong length.
            Return CType(Me.Rows.Find(New Object() {qEventTrxID}),v_LorvoVexPositionTrnRow)
        End Function
        
        ''' <summary>
        ''' Produces an empty copy of this table's schema, with no rows. The result is still typed
        ''' as v_LorvoVexPositionTrnDataTable, so the caller can cast it back.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone gets its new instance from CreateInstance, which is why this cast to
            ' the typed table succeeds. It then copies the schema into that instance.
            Dim cln As v_LorvoVexPositionTrnDataTable = CType(MyBase.Clone,v_LorvoVexPositionTrnDataTable)
            ' The cached column fields must point at the clone's own DataColumn objects. Without
            ' this call, typed access on the clone would not reach the clone's Columns collection.
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' The base DataTable calls this whenever it needs a fresh table of the same kind, for
        ''' example during Clone. Returning the typed class keeps copies strongly typed, not plain
        ''' DataTable instances.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Returns a brand-new table that shares nothing with this one. Clone relies on this
            ' and then fills in the schema itself.
            Return New v_LorvoVexPositionTrnDataTable()
        End Function
        
        ''' <summary>
        ''' Refreshes every cached column field from the current Columns collection by name. Call it
        ''' after the column set changes, as Clone does after copying the schema. Each lookup
        ''' returns Nothing for a name that is not present, so a schema missing a column leaves that
        ''' field as Nothing and no error is raised.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' The names here must match the schema's column names. Adding a column to the table
            ' needs a matching field, a line here, a parameter in Addv_LorvoVexPositionTrnRow and
            ' an element at the same position in its value array.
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
            ' ExchgRateSF is bound like every other column. Its Double type comes from the schema,
            ' not from this lookup, so changing the type here has no effect.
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
            ' The flag-style columns such as PlaceFlag, UTFlag, CrossTrade and ListedFlag arrive
            ' as Short in Addv_LorvoVexPositionTrnRow. This method only fetches them by name and
            ' does no conversion.
            Me.columnPlaceFlag = MyBase.Columns("PlaceFlag")
            Me.columnUTFlag = MyBase.Columns("UTFlag")
            Me.columnFundCurrency = MyBase.Columns("FundCurrency")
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
            ' InternalSectorName is the last of the 95 lookups. It matches the final parameter and
            ' the final array element in Addv_LorvoVexPositionTrnRow, so all three lists end at
            ' the same position.
            Me.columnInternalSectorName = MyBase.Columns("InternalSectorName")
        End Sub
        
    End Class
    
End Class
End Namespace
