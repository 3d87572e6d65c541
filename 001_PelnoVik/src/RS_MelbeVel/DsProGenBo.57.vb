' Supplies the row-adding, key lookup, cloning and column-binding members of a strongly typed
' table of position transactions with 95 columns, nested in a typed DataSet. A caller adds a row
' by passing one value per column, which is copied into a new row by position and attached to the
' table. Rows can then be looked up by their qEventTrxID value. InitVars caches each DataColumn in
' a field by name, and Clone calls it so a copied table's fields point at its own columns. The
' value order in the add method and the column names in InitVars must both match the table's
' schema.
Option Strict Off
Option Explicit On

Namespace RS_MelbeVel
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class v_LorvoVexPositionTrnDataTable
        Inherits Global.System.Data.TypedTableBase(Of v_LorvoVexPositionTrnRow)
        
        ''' <summary>
        ''' Builds and attaches one fully populated row in a single call. Each column gets the value
        ''' of the matching parameter, so a caller cannot leave a column as DBNull this way. In VB,
        ''' passing Nothing to a Date, Short, Double or Decimal parameter gives that type's default
        ''' value, such as Date.MinValue or 0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Addv_LorvoVexPositionTrnRow(ByVal qEventTrxID As String, ByVal qTrnCode As String, ByVal qProductType As String, ByVal SettleID As String, ByVal SettleGroup As String, ByVal MasterBuyID As String, ByVal qTranMethod As Short, ByVal qFundCode As String, ByVal qCDSAcc As String, ByVal TradeDate As Date, ByVal ValueDate As Date, ByVal PayDate As Date, ByVal MaturityDate As Date, ByVal AccDate As Date, ByVal qAssetAccType As String, ByVal qCPCode As String, ByVal TranPrice As Double, ByVal fTranRefPrice As Double, ByVal SettCurrency As String, ByVal PaymentEntity As String, ByVal qStockCode As String, ByVal ContractNote As String, ByVal ExchgRateSF As Double, ByVal TranYTM As Double, ByVal UnitFaceValue As Decimal, ByVal CummFV As Decimal, ByVal CostSC As Decimal, ByVal CostFC As Decimal, ByVal CummCost As Decimal, ByVal SCGrossProceed As Decimal, ByVal SCNetProceed As Decimal, ByVal AccSCNetProceed As String, ByVal TranProceed As Decimal, ByVal AccProceed As String, ByVal TranBuyCapital As Decimal, ByVal AccCapital As String, ByVal TranIncome As Decimal, ByVal AccTI As String, ByVal TranGains As Decimal, ByVal AccGain As String, ByVal TranAmortAccre As Decimal, ByVal AccAmortAccre As String, ByVal TranExpenses As Decimal, ByVal AccExpenses As String, ByVal TranFXGnL As Decimal, ByVal AccFXGnL As String, ByVal MarriedDeal As String, ByVal BrokerageFee As Decimal, ByVal ClearingFee As Decimal, ByVal StampDuty As Decimal, ByVal CustodianFeeCC As Decimal, ByVal CustodianFeeFC As Decimal, ByVal CustodianCode As String, ByVal CustDebitGL As String, ByVal CustCreditGL As String, ByVal CustSettleID As String, ByVal CustCurrency As String, ByVal SettFlag As Short, ByVal ReversalFlag As Short, ByVal TrialBalanceRef As String, ByVal CapProcDate As Date, ByVal ProcessDate As Date, ByVal DealerKeyInDate As Date, ByVal DealerKeyInBy As String, ByVal KeyInDate As Date, ByVal KeyInBy As String, ByVal FundName As String, ByVal StockCurrency As String, ByVal StockName As String, ByVal PlaceFlag As Short, ByVal UTFlag As Short, ByVal FundCurrency As String, ByVal SettleTrnAccDt As Date, ByVal Description As String, ByVal CPName As String, ByVal qCountry As String, ByVal qAssetClass As String, ByVal qManagerCode As String, ByVal PurchaseDate As Date, ByVal qKLSESector As Short, ByVal CshTypeDesc As String, ByVal RevDate As Date, ByVal qIssuerCode As String, ByVal CrossTrade As Short, ByVal ListedFlag As Short, ByVal StockCycle As Integer, ByVal TranSCControl As Decimal, ByVal AccSCControl As String, ByVal qBankAccNo As String, ByVal TranPreAcq As Decimal, ByVal AccPreAcq As String, ByVal VAT As Decimal, ByVal GSTRevCharge As Decimal, ByVal KLSESectorName As String, ByVal InternalSectorName As String) As v_LorvoVexPositionTrnRow
            ' NewRow returns a detached row that already has this table's columns and defaults, so
            ' it can take the ItemArray below before it is added.
            Dim rowv_LorvoVexPositionTrnRow As v_LorvoVexPositionTrnRow = CType(Me.NewRow,v_LorvoVexPositionTrnRow)
            ' ItemArray assigns by position, so this array must list the values in the table's
            ' column order. Index 0 fills qEventTrxID, index 6 fills qTranMethod and index 9 fills
            ' TradeDate. There are 95 entries, one for each column bound in InitVars. Reordering
            ' the parameters or the columns without changing this array would put values into the
            ' wrong columns, or fail conversion where the types differ.
            Dim columnValuesArray() As Object = New Object() {qEventTrxID, qTrnCode, qProductType, SettleID, SettleGroup, MasterBuyID, qTranMethod, qFundCode, qCDSAcc, TradeDate, ValueDate, PayDate, MaturityDate, AccDate, qAssetAccType, qCPCode, TranPrice, fTranRefPrice, SettCurrency, PaymentEntity, qStockCode, ContractNote, ExchgRateSF, TranYTM, UnitFaceValue, CummFV, CostSC, CostFC, CummCost, SCGrossProceed, SCNetProceed, AccSCNetProceed, TranProceed, AccProceed, TranBuyCapital, AccCapital, TranIncome, AccTI, TranGains, AccGain, TranAmortAccre, AccAmortAccre, TranExpenses, AccExpenses, TranFXGnL, AccFXGnL, MarriedDeal, BrokerageFee, ClearingFee, StampDuty, CustodianFeeCC, CustodianFeeFC, CustodianCode, CustDebitGL, CustCreditGL, CustSettleID, CustCurrency, SettFlag, ReversalFlag, TrialBalanceRef, CapProcDate, ProcessDate, DealerKeyInDate, DealerKeyInBy, KeyInDate, KeyInBy, FundName, StockCurrency, StockName, PlaceFlag, UTFlag, FundCurrency, SettleTrnAccDt, Description, CPName, qCountry, qAssetClass, qManagerCode, PurchaseDate, qKLSESector, CshTypeDesc, RevDate, qIssuerCode, CrossTrade, ListedFlag, StockCycle, TranSCControl, AccSCControl, qBankAccNo, TranPreAcq, AccPreAcq, VAT, GSTRevCharge, KLSESectorName, InternalSectorName}
            ' Each element is converted to its column's DataType as it is assigned, and a value
            ' that cannot be converted throws here, before the row is in the table. An array with
            ' more entries than the table has columns throws ArgumentException.
            rowv_LorvoVexPositionTrnRow.ItemArray = columnValuesArray
            ' Adding the row enforces the table's constraints and raises its row-change events. If
            ' a constraint such as a unique key is broken, Add throws and the row is not added. In
            ' that case the caller never gets a row back.
            Me.Rows.Add(rowv_LorvoVexPositionTrnRow)
            ' The same instance that now belongs to the table is returned, so later changes
            ' through it edit the stored row.
            Return rowv_LorvoVexPositionTrnRow
        End Function
        
        ''' <summary>
        ''' Looks up a row by its primary-key value. Rows.Find needs the table to have a primary
        ''' key, and the one-element array means the key must be a single column. It returns Nothing
        ''' when no row has that value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqEventTrxID(ByVal qEventTrxID As String) As v_LorvoVexPositionTrnRow
            ' The Object array is what Rows.Find takes for a key. The cast is needed because Find
            ' returns a plain DataRow, even though rows here are created as
            ' v_LorvoVexPositionTrnRow.
            Return CType(Me.Rows.Find(New Object() {qEventTrxID}),v_LorvoVexPositionTrnRow)
        End Function
        
        ''' <summary>
        ''' Copies the table's structure without its rows and returns it as this typed table, so the
        ''' clone's typed column fields work like the original's.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone builds the new instance through CreateInstance, which is why this
            ' cast to the typed table succeeds.
            Dim cln As v_LorvoVexPositionTrnDataTable = CType(MyBase.Clone,v_LorvoVexPositionTrnDataTable)
            ' The base Clone copies the columns but does not set this class's cached column
            ' fields. InitVars rebinds them by name to the clone's own DataColumn objects, so the
            ' clone's typed accessors do not touch the source table's columns.
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Called by the DataTable base class whenever it needs a new empty table of the same type,
        ''' as in Clone. It returns this typed table rather than a plain DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' The instance is empty, and the base class copies the schema into it afterwards.
            Return New v_LorvoVexPositionTrnDataTable()
        End Function
        
        ''' <summary>
        ''' Fills each cached column field from the Columns collection by name. It must run after
        ''' the columns exist, and again whenever a table gets a new set of columns, as Clone does.
        ''' Typed row accessors and Add read these fields, so a missing bind breaks access to that
        ''' column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' A name lookup on the Columns collection returns Nothing when no column has that
            ' name. So a column renamed in the schema but not here leaves its field as Nothing,
            ' and the error only shows when that column is first used.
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
            ' This is the 95th and last binding. It matches the last value in the add method's
            ' array, and the two lists must stay the same length and in the same order.
            Me.columnInternalSectorName = MyBase.Columns("InternalSectorName")
        End Sub
        
    End Class
    
End Class
End Namespace
