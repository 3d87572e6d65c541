' Defines the typed row table for position transactions inside the DsProGenBo typed DataSet, and
' the ways code adds, finds and copies its rows. AddLorvoVexPositionTrnRow packs its arguments
' into an object array in a fixed order, writes the array into a detached row through ItemArray,
' and only then attaches the row to Rows. FindByqEventTrxID looks rows up through the table's
' primary key. Clone and CreateInstance work together so that a copy is again a
' LorvoVexPositionTrnDataTable. InitVars then points the cached column fields at the copy's own
' DataColumn objects. Option Strict Off allows implicit narrowing conversions and late binding
' throughout the file.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_LimitEngine
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class LorvoVexPositionTrnDataTable
            Inherits Global.System.Data.TypedTableBase(Of LorvoVexPositionTrnRow)
            
            ''' <summary>
            ''' Creates, fills and attaches one row in a single call, taking every column as a typed
            ''' argument. Value-type parameters cannot carry DBNull, so a caller who passes Nothing
            ''' for a Date gets #1/1/0001#, and for a number gets 0. Those values are stored as real
            ''' values, not as nulls. A caller who needs a null in such a column must set it on the
            ''' row before adding it. DebuggerNonUserCode makes the debugger step over this method
            ''' when Just My Code is on.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddLorvoVexPositionTrnRow(ByVal qEventTrxID As String, ByVal qTrnCode As String, ByVal qProductType As String, ByVal Remarks As String, ByVal SettleID As String, ByVal SettleGroup As String, ByVal qVoucherID As String, ByVal MasterBuyID As String, ByVal qTranMethod As Short, ByVal qFundCode As String, ByVal qCDSAcc As String, ByVal TradeDate As Date, ByVal ValueDate As Date, ByVal PayDate As Date, ByVal MaturityDate As Date, ByVal AccDate As Date, ByVal RevDate As Date, ByVal qAssetAccType As String, ByVal qCPCode As String, ByVal TranPrice As Double, ByVal fTranRefPrice As Double, ByVal WSPrice As Double, ByVal WSYTM As Double, ByVal WSProfit As Decimal, ByVal WSSettledValue As Decimal, ByVal SettCurrency As String, ByVal qBankAccNo As String, ByVal PaymentEntity As String, ByVal qStockCode As String, ByVal ContractNote As String, ByVal ExchgRateSF As Double, ByVal TranYTM As Double, ByVal SellYTM As Double, ByVal AmortYTM As Double, ByVal UnitFaceValue As Decimal, ByVal CummFV As Decimal, ByVal BaseMasterUnits As Decimal, ByVal ExFaceValue As Decimal, ByVal CostSC As Decimal, ByVal CostFC As Decimal, ByVal CummCost As Decimal, ByVal SettMode As String, ByVal SCGrossProceed As Decimal, ByVal SCTranNetProceed As Decimal, ByVal SCNetInvAmt As Decimal, ByVal TranSCControl As Decimal, ByVal AccSCControl As String, ByVal SCNetProceed As Decimal, ByVal AccSCNetProceed As String, ByVal TranProceed As Decimal, ByVal AccProceed As String, ByVal TranBuyCapital As Decimal, ByVal AccCapital As String, ByVal TranIncome As Decimal, ByVal AccTI As String, ByVal TranGains As Decimal, ByVal AccGain As String, ByVal TranAmortAccre As Decimal, ByVal AccAmortAccre As String, ByVal TranPreAcq As Decimal, ByVal AccPreAcq As String, ByVal TranExpenses As Decimal, ByVal AccExpenses As String, ByVal TranFXGnL As Decimal, ByVal AccFXGnL As String, ByVal MarriedDeal As String, ByVal BrokerageFee As Decimal, ByVal ClearingFee As Decimal, ByVal StampDuty As Decimal, ByVal OtherFee As Decimal, ByVal VAT As Decimal, ByVal VATF As Decimal, ByVal SalesTax As Decimal, ByVal TransactionLevy As Decimal, ByVal GSTRevCharge As Decimal, ByVal CustodianFeeCC As Decimal, ByVal CustodianFeeFC As Decimal, ByVal CustodianCode As String, ByVal CustDebitGL As String, ByVal CustCreditGL As String, ByVal CustSettleID As String, ByVal CustCurrency As String, ByVal SettFlag As Short, ByVal ReversalFlag As Short, ByVal TrialBalanceRef As String, ByVal qMasterID As String, ByVal qEvtDeclareID As String, ByVal PurchaseDate As Date, ByVal CapProcDate As Date, ByVal ProcessDate As Date, ByVal CrossTrade As Short, ByVal ContraTrade As Short, ByVal LCD As Date, ByVal NCD As Date, ByVal ParcelID As String, ByVal SellParcelID As String, ByVal CshRollOverFlag As Integer, ByVal ShortSellStatus As Integer, ByVal qInvType As String, ByVal BCC As String, ByVal CshTrnAccruedValuation As Integer, ByVal ParcelAveFlag As String, ByVal ZeroRatePriceOK As String, ByVal ValMethod As String, ByVal RecalcTran As Short, ByVal UPFrCharRate As Double, ByVal UPFrCharAmt As Decimal, ByVal CpgUpFrAmt As Decimal, ByVal BaseCommRate As Double, ByVal BaseCommAmt As Decimal, ByVal CpgCommAmt As Decimal, ByVal ServiceFee As Decimal, ByVal ReleaseControl As String, ByVal HWM As Double, ByVal qAgentCode As String, ByVal DealerKeyInDate As Date, ByVal DealerKeyInBy As String, ByVal KeyInDate As Date, ByVal KeyInBy As String, ByVal TotalComm As Decimal, ByVal SubProductType As String) As LorvoVexPositionTrnRow
                ' NewRow gives a detached row that already holds the column defaults. The cast
                ' works only while this table's row factory produces LorvoVexPositionTrnRow objects;
                ' otherwise it throws InvalidCastException.
                Dim rowLorvoVexPositionTrnRow As LorvoVexPositionTrnRow = CType(Me.NewRow,LorvoVexPositionTrnRow)
                ' The array order must match the table's column order, because ItemArray assigns
                ' element i to column i and does not match by name. For example, element 8 is
                ' qTranMethod (a Short). If a column were inserted before it, that Short would
                ' land in the column in slot 8, and every later value would shift by one. Keep
                ' this array, the parameter list and the column definitions in the same order.
                Dim columnValuesArray() As Object = New Object() {qEventTrxID, qTrnCode, qProductType, Remarks, SettleID, SettleGroup, qVoucherID, MasterBuyID, qTranMethod, qFundCode, qCDSAcc, TradeDate, ValueDate, PayDate, MaturityDate, AccDate, RevDate, qAssetAccType, qCPCode, TranPrice, fTranRefPrice, WSPrice, WSYTM, WSProfit, WSSettledValue, SettCurrency, qBankAccNo, PaymentEntity, qStockCode, ContractNote, ExchgRateSF, TranYTM, SellYTM, AmortYTM, UnitFaceValue, CummFV, BaseMasterUnits, ExFaceValue, CostSC, CostFC, CummCost, SettMode, SCGrossProceed, SCTranNetProceed, SCNetInvAmt, TranSCControl, AccSCControl, SCNetProceed, AccSCNetProceed, TranProceed, AccProceed, TranBuyCapital, AccCapital, TranIncome, AccTI, TranGains, AccGain, TranAmortAccre, AccAmortAccre, TranPreAcq, AccPreAcq, TranExpenses, AccExpenses, TranFXGnL, AccFXGnL, MarriedDeal, BrokerageFee, ClearingFee, StampDuty, OtherFee, VAT, VATF, SalesTax, TransactionLevy, GSTRevCharge, CustodianFeeCC, CustodianFeeFC, CustodianCode, CustDebitGL, CustCreditGL, CustSettleID, CustCurrency, SettFlag, ReversalFlag, TrialBalanceRef, qMasterID, qEvtDeclareID, PurchaseDate, CapProcDate, ProcessDate, CrossTrade, ContraTrade, LCD, NCD, ParcelID, SellParcelID, CshRollOverFlag, ShortSellStatus, qInvType, BCC, CshTrnAccruedValuation, ParcelAveFlag, ZeroRatePriceOK, ValMethod, RecalcTran, UPFrCharRate, UPFrCharAmt, CpgUpFrAmt, BaseCommRate, BaseCommAmt, CpgCommAmt, ServiceFee, ReleaseControl, HWM, qAgentCode, DealerKeyInDate, DealerKeyInBy, KeyInDate, KeyInBy, TotalComm, SubProductType}
                ' Assigning ItemArray converts each value to its column's DataType. A value that
                ' cannot be converted, or more values than there are columns, makes the setter
                ' throw an exception before the row is added. Because the row is still detached
                ' here, the table's constraints are not yet checked.
                rowLorvoVexPositionTrnRow.ItemArray = columnValuesArray
                ' Rows.Add is where the table's constraints are checked, including a unique
                ' primary key such as the one FindByqEventTrxID depends on. A duplicate key throws
                ' ConstraintException and the row is not added. Row-changing and row-changed
                ' events are raised here, not while the values are set.
                Me.Rows.Add(rowLorvoVexPositionTrnRow)
                ' The caller gets back the same row object now held in Rows. Later changes made
                ' through it change the table's data and set its RowState to Modified only after
                ' AcceptChanges has run; before that the row stays Added.
                Return rowLorvoVexPositionTrnRow
            End Function
            
            ''' <summary>
            ''' Looks a row up by the value of its single-column primary key. It returns Nothing
            ''' when no row matches; it does not throw in that case.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqEventTrxID(ByVal qEventTrxID As String) As LorvoVexPositionTrnRow
                ' Rows.Find throws MissingPrimaryKeyException if the table has no primary key. It
                ' throws ArgumentException if the key has more than one column, because exactly
                ' one value is passed. On a miss Find returns Nothing, and CType of Nothing still
                ' yields Nothing, so callers must test the result before using it.
                Return CType(Me.Rows.Find(New Object() {qEventTrxID}),LorvoVexPositionTrnRow)
            End Function
            
            ''' <summary>
            ''' Returns a copy of the table's schema (columns and constraints) without its rows,
            ''' typed as this class so its typed accessors still work.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' MyBase.Clone builds the new table by calling CreateInstance, which is overridden
                ' below. That override is what makes this cast to LorvoVexPositionTrnDataTable
                ' succeed instead of throwing InvalidCastException.
                Dim cln As LorvoVexPositionTrnDataTable = CType(MyBase.Clone,LorvoVexPositionTrnDataTable)
                ' The clone's columns are new DataColumn objects, so its cached column fields must
                ' be rebound by name. Without this step, typed access on the clone would use
                ' fields that were never set to the clone's own columns.
                cln.InitVars
                ' Rows are not copied; use Copy when the data is needed as well.
                Return cln
            End Function
            
            ''' <summary>
            ''' The base DataTable calls this factory whenever it needs an empty table of the same
            ''' kind, as Clone does above. It must return this derived type, or Clone's cast fails.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' Only a new empty instance is returned here; the columns are copied into it by
                ' the base Clone afterwards.
                Return New LorvoVexPositionTrnDataTable()
            End Function
            
            ''' <summary>
            ''' Caches each DataColumn in a field, so typed code can reach a column without a name
            ''' lookup on every access. Run it after the Columns collection has been built or
            ''' replaced, as Clone does. Until then the fields do not refer to this table's columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Columns(name) returns Nothing rather than throwing when no column has that name.
                ' A renamed or missing column therefore leaves its field as Nothing without error,
                ' and the failure shows up later as a NullReferenceException. The name lookup
                ' ignores case unless two columns differ only by case.
                Me.columnqEventTrxID = MyBase.Columns("qEventTrxID")
                Me.columnqTrnCode = MyBase.Columns("qTrnCode")
                Me.columnqProductType = MyBase.Columns("qProductType")
                Me.columnRemarks = MyBase.Columns("Remarks")
                Me.columnSettleID = MyBase.Columns("SettleID")
                Me.columnSettleGroup = MyBase.Columns("SettleGroup")
                Me.columnqVoucherID = MyBase.Columns("qVoucherID")
                Me.columnMasterBuyID = MyBase.Columns("MasterBuyID")
                ' Each field depends only on its name, not on its position, so the order of these
                ' assignments does not matter. This is unlike the value array in
                ' AddLorvoVexPositionTrnRow, where order decides which column gets each value.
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
                ' LCD and NCD are bound by their exact column names as shown. Any schema change to
                ' these names must be made here too, or the fields become Nothing as described
                ' above.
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
                ' SubProductType is also the last value in AddLorvoVexPositionTrnRow's array. A
                ' column added to the schema needs a field binding here and a parameter and array
                ' slot in that method, placed to match its column position.
                Me.columnSubProductType = MyBase.Columns("SubProductType")
            End Sub
            
        End Class
        
    End Class
    
End Namespace
