' Adds primary-key lookup, cloning and column binding to a typed table nested in a DataSet-derived
' class, as one part of a partial class split across files. Clone relies on CreateInstance so that
' the base clone produces this derived type. It then relies on InitVars to point the copy's column
' fields at the copy's own columns. InitVars fills those fields by looking each column up by name,
' so any table whose columns are put in place from outside must run it before those fields are
' read.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_GarleNo
    
    Partial Public Class DsProDevBo
        Inherits DataSet
        
        Partial Public Class pDEVLorvoVexPositionTrnSelectDataTable
            Inherits TypedTableBase(Of pDEVLorvoVexPositionTrnSelectRow)
            
            ''' <summary>
            ''' Looks up a row through the table's primary key by wrapping the single key value in a
            ''' one-element array for Rows.Find. Find throws when the table has no primary key, and
            ''' a one-value array only fits a key of exactly one column. When no row matches, Find
            ''' returns Nothing and the CType passes that Nothing through, so callers must check the
            ''' result before use.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqEventTrxID(ByVal qEventTrxID As String) As pDEVLorvoVexPositionTrnSelectRow
                ' For example, an ID that no row holds gives back Nothing here, not an exception.
                Return CType(Me.Rows.Find(New Object() {qEventTrxID}),pDEVLorvoVexPositionTrnSelectRow)
            End Function
            
            ''' <summary>
            ''' Returns a copy of the table's schema and constraints without its rows.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' MyBase.Clone builds the new table by calling CreateInstance, which is why this
                ' cast to the derived type succeeds. If CreateInstance did not return this type,
                ' the cast would throw an InvalidCastException.
                Dim cln As pDEVLorvoVexPositionTrnSelectDataTable = CType(MyBase.Clone,pDEVLorvoVexPositionTrnSelectDataTable)
                ' The base clone copies the columns into the new table but knows nothing of this
                ' class's column fields. InitVars rebinds those fields to the copy's own columns;
                ' without it they would not refer to the clone's columns.
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' DataTable calls this whenever it needs a new empty table of the same type, as in
            ''' Clone and Copy. That keeps the typed members on the result.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New pDEVLorvoVexPositionTrnSelectDataTable()
            End Function
            
            ''' <summary>
            ''' Fetches each column by name from the base collection and caches it in a field.
            ''' Columns(name) returns Nothing when no column has that name, so a renamed or missing
            ''' column leaves its field Nothing without any error here. The failure shows up only
            ''' later, when that field is first used. Names match without regard to case, unless two
            ''' columns differ only in case.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' The order of these assignments does not matter, since each lookup reads only the
                ' column collection and sets one field.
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
                ' A column added to the table's schema needs a matching field and assignment in
                ' this list, or its field stays unset on every table that goes through InitVars,
                ' including clones.
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            End Sub
            
        End Class
        
    End Class
    
End Namespace
