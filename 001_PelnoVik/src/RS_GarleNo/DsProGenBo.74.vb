' Defines part of a typed DataSet table whose rows hold one transaction record each, with dates,
' amounts, account codes and flags side by side in one wide row. New rows come in through one
' positional add method that fills every column at once and attaches the row to the table. Rows
' can be found by the qEventTrxID key. Cloning relies on CreateInstance to build a new instance of
' this table class and on InitVars to rebind the cached column fields. Any copy of the table is
' unusable through its typed accessors until InitVars has run on it.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_GarleNo
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class v_LorvoVexPositionTrnDataTable
            Inherits TypedTableBase(Of v_LorvoVexPositionTrnRow)
            
            ''' <summary>
            ''' Builds a complete row from positional arguments, adds it to the table and returns
            ''' it, so callers get a row already in the Rows collection in the Added state. Argument
            ''' order is the contract: each parameter lands in the column at the same position in
            ''' the table's column collection, not in a column chosen by name. Reordering the schema
            ''' without reordering these parameters silently puts values in the wrong columns, or
            ''' fails on type conversion.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addv_LorvoVexPositionTrnRow(ByVal qEventTrxID As String, ByVal qTrnCode As String, ByVal qProductType As String, ByVal SettleID As String, ByVal SettleGroup As String, ByVal MasterBuyID As String, ByVal qTranMethod As Short, ByVal qFundCode As String, ByVal qCDSAcc As String, ByVal TradeDate As Date, ByVal ValueDate As Date, ByVal PayDate As Date, ByVal MaturityDate As Date, ByVal AccDate As Date, ByVal qAssetAccType As String, ByVal qCPCode As String, ByVal TranPrice As Double, ByVal fTranRefPrice As Double, ByVal SettCurrency As String, ByVal PaymentEntity As String, ByVal qStockCode As String, ByVal ContractNote As String, ByVal ExchgRateSF As Double, ByVal TranYTM As Double, ByVal UnitFaceValue As Decimal, ByVal CummFV As Decimal, ByVal CostSC As Decimal, ByVal CostFC As Decimal, ByVal CummCost As Decimal, ByVal SCGrossProceed As Decimal, ByVal SCNetProceed As Decimal, ByVal AccSCNetProceed As String, ByVal TranProceed As Decimal, ByVal AccProceed As String, ByVal TranBuyCapital As Decimal, ByVal AccCapital As String, ByVal TranIncome As Decimal, ByVal AccTI As String, ByVal TranGains As Decimal, ByVal AccGain As String, ByVal TranAmortAccre As Decimal, ByVal AccAmortAccre As String, ByVal TranExpenses As Decimal, ByVal AccExpenses As String, ByVal TranFXGnL As Decimal, ByVal AccFXGnL As String, ByVal MarriedDeal As String, ByVal BrokerageFee As Decimal, ByVal ClearingFee As Decimal, ByVal StampDuty As Decimal, ByVal CustodianFeeCC As Decimal, ByVal CustodianFeeFC As Decimal, ByVal CustodianCode As String, ByVal CustDebitGL As String, ByVal CustCreditGL As String, ByVal CustSettleID As String, ByVal CustCurrency As String, ByVal SettFlag As Short, ByVal ReversalFlag As Short, ByVal TrialBalanceRef As String, ByVal CapProcDate As Date, ByVal ProcessDate As Date, ByVal DealerKeyInDate As Date, ByVal DealerKeyInBy As String, ByVal KeyInDate As Date, ByVal KeyInBy As String, ByVal FundName As String, ByVal StockCurrency As String, ByVal StockName As String, ByVal PlaceFlag As Short, ByVal UTFlag As Short, ByVal FundCurrency As String, ByVal SettleTrnAccDt As Date, ByVal Description As String, ByVal CPName As String, ByVal qCountry As String, ByVal qAssetClass As String, ByVal qManagerCode As String, ByVal PurchaseDate As Date, ByVal qKLSESector As Short, ByVal CshTypeDesc As String, ByVal RevDate As Date, ByVal qIssuerCode As String, ByVal CrossTrade As Short, ByVal ListedFlag As Short, ByVal StockCycle As Integer, ByVal TranSCControl As Decimal, ByVal AccSCControl As String, ByVal qBankAccNo As String, ByVal TranPreAcq As Decimal, ByVal AccPreAcq As String, ByVal VAT As Decimal, ByVal GSTRevCharge As Decimal, ByVal KLSESectorName As String, ByVal InternalSectorName As String) As v_LorvoVexPositionTrnRow
                ' NewRow gives a detached row that already carries this table's schema and column
                ' defaults. The cast works because the table is typed on v_LorvoVexPositionTrnRow,
                ' so NewRow yields that row class.
                Dim rowv_LorvoVexPositionTrnRow As v_LorvoVexPositionTrnRow = CType(Me.NewRow,v_LorvoVexPositionTrnRow)
                ' The array must list values in exactly the column order of the table. Value-type
                ' arguments such as Date, Short and Decimal are boxed here. An unset Date
                ' therefore arrives as its default value rather than as DBNull, so this method
                ' cannot leave such a column null.
                Dim columnValuesArray() As Object = New Object() {qEventTrxID, qTrnCode, qProductType, SettleID, SettleGroup, MasterBuyID, qTranMethod, qFundCode, qCDSAcc, TradeDate, ValueDate, PayDate, MaturityDate, AccDate, qAssetAccType, qCPCode, TranPrice, fTranRefPrice, SettCurrency, PaymentEntity, qStockCode, ContractNote, ExchgRateSF, TranYTM, UnitFaceValue, CummFV, CostSC, CostFC, CummCost, SCGrossProceed, SCNetProceed, AccSCNetProceed, TranProceed, AccProceed, TranBuyCapital, AccCapital, TranIncome, AccTI, TranGains, AccGain, TranAmortAccre, AccAmortAccre, TranExpenses, AccExpenses, TranFXGnL, AccFXGnL, MarriedDeal, BrokerageFee, ClearingFee, StampDuty, CustodianFeeCC, CustodianFeeFC, CustodianCode, CustDebitGL, CustCreditGL, CustSettleID, CustCurrency, SettFlag, ReversalFlag, TrialBalanceRef, CapProcDate, ProcessDate, DealerKeyInDate, DealerKeyInBy, KeyInDate, KeyInBy, FundName, StockCurrency, StockName, PlaceFlag, UTFlag, FundCurrency, SettleTrnAccDt, Description, CPName, qCountry, qAssetClass, qManagerCode, PurchaseDate, qKLSESector, CshTypeDesc, RevDate, qIssuerCode, CrossTrade, ListedFlag, StockCycle, TranSCControl, AccSCControl, qBankAccNo, TranPreAcq, AccPreAcq, VAT, GSTRevCharge, KLSESectorName, InternalSectorName}
                ' Setting ItemArray writes each element into the column at the same index and
                ' converts it to that column's type. An element that cannot convert raises an
                ' exception before the row is added. An array longer than the column collection is
                ' rejected. A Nothing element counts as no value given, so that column keeps its
                ' default.
                rowv_LorvoVexPositionTrnRow.ItemArray = columnValuesArray
                ' The row is validated against the table's constraints only at this point. If
                ' qEventTrxID is the primary key that FindByqEventTrxID searches, a repeated value
                ' raises a ConstraintException and the row stays detached. The row is then not
                ' returned.
                Me.Rows.Add(rowv_LorvoVexPositionTrnRow)
                ' The returned row is the same object now held in Rows, so later edits through it
                ' change the table's data directly.
                Return rowv_LorvoVexPositionTrnRow
            End Function
            
            ''' <summary>
            ''' Looks up a row by its qEventTrxID value through the table's primary key. The lookup
            ''' returns Nothing when no row matches. If the table has no primary key defined,
            ''' Rows.Find throws instead of returning Nothing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqEventTrxID(ByVal qEventTrxID As String) As v_LorvoVexPositionTrnRow
                ' The key is wrapped in a one-element array because Rows.Find takes one value per
                ' primary-key column. This form only fits a single-column key on qEventTrxID.
                Return CType(Me.Rows.Find(New Object() {qEventTrxID}),v_LorvoVexPositionTrnRow)
            End Function
            
            ''' <summary>
            ''' Copies the table's structure but not its rows. The copy is then wired up so its
            ''' typed column accessors work.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone builds the new table through CreateInstance below, which is why
                ' this cast to the typed table succeeds. If CreateInstance returned a plain
                ' DataTable, this line would fail at run time.
                Dim cln As v_LorvoVexPositionTrnDataTable = CType(MyBase.Clone,v_LorvoVexPositionTrnDataTable)
                ' The base clone copies the columns but not this class's cached column fields.
                ' Without this call, every typed column reference on the clone would stay Nothing.
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' The DataTable base class calls this whenever it needs a fresh table of the same
            ''' kind, as in Clone. Returning the derived type keeps copies typed.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New v_LorvoVexPositionTrnDataTable()
            End Function
            
            ''' <summary>
            ''' Caches references to the table's existing DataColumn objects in fields, looked up by
            ''' column name. It must run after the columns have been added to the table, for example
            ''' after cloning or after the schema is built. A name with no matching column leaves
            ''' its field Nothing, and any code using that field then fails. Renaming a column in
            ''' the schema requires changing the matching string here.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Each assignment is independent of the others, so their order carries no meaning.
                ' What matters is that each string matches a column name in the table.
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
                ' This is the last cached column. A column added to the schema needs its own line
                ' here and its own parameter in the positional add method, placed at its position
                ' in the column order.
                Me.columnInternalSectorName = MyBase.Columns("InternalSectorName")
            End Sub
            
        End Class
        
    End Class
    
End Namespace
