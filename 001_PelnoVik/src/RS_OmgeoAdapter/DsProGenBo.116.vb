' Extends the LorvoVexPositionTrnDataTable typed table inside the DsProGenBo data set with a
' primary-key row lookup, schema cloning and the rebinding of its column fields. Clone asks the
' base DataTable to copy the schema. That call builds the new object through CreateInstance, so
' the copy is of this same class, and Clone then runs InitVars on it. InitVars fills each typed
' column field by looking the column up by name in the table's Columns collection, so it must run
' after those columns exist. FindByqEventTrxID goes through Rows.Find and so depends on the
' table's primary key.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_OmgeoAdapter
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class LorvoVexPositionTrnDataTable
            Inherits TypedTableBase(Of LorvoVexPositionTrnRow)
            
            ''' <summary>
            ''' Looks up one row by the value of its primary key. The value is wrapped in a
            ''' one-element array, so the table's primary key must consist of exactly one column.
            ''' DataRowCollection.Find throws MissingPrimaryKeyException when no key is set, and it
            ''' throws ArgumentException when the key has a different number of columns. When no row
            ''' has that key the result is Nothing, and the cast passes it on unchanged, so callers
            ''' must test for Nothing before using the row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqEventTrxID(ByVal qEventTrxID As String) As LorvoVexPositionTrnRow
                ' For example, passing a key value that no row holds returns Nothing rather than
                ' throwing. The cast only turns the untyped DataRow into the typed row class, so
                ' callers get typed fields without converting it themselves.
                Return CType(Me.Rows.Find(New Object() {qEventTrxID}),LorvoVexPositionTrnRow)
            End Function
            
            ''' <summary>
            ''' Copies the table's structure, not its rows, and returns the copy as this class so
            ''' that its typed column fields keep working.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' DataTable.Clone creates the new object by calling the overridden CreateInstance
                ' below, which is why the result is a LorvoVexPositionTrnDataTable and this cast
                ' succeeds. The base method then copies the columns, constraints and other schema
                ' onto it.
                Dim cln As LorvoVexPositionTrnDataTable = CType(MyBase.Clone,LorvoVexPositionTrnDataTable)
                ' Only the DataColumn objects are copied, not the fields that point at them, so
                ' the copy's column fields start unset. Without this call every typed column field
                ' on the clone would be Nothing, and any typed access through it would fail.
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' DataTable calls this factory whenever it needs a fresh, empty table of the same
            ''' kind, as it does inside Clone. Returning a plain DataTable here would make the cast
            ''' in Clone fail.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New LorvoVexPositionTrnDataTable()
            End Function
            
            ''' <summary>
            ''' Binds each column field to the DataColumn of the same name in the table's Columns
            ''' collection. It only reads existing columns and creates none, so it must be called
            ''' after the schema is in place, as Clone does on the copy. Each assignment stands
            ''' alone, so the order of these lines carries no meaning.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Columns(name) returns Nothing rather than throwing when no column has that name.
                ' A name missing from the schema therefore leaves the matching field as Nothing,
                ' and the fault only shows later when that field is used.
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
                ' A column added to the table's schema also needs its own line here. Otherwise its
                ' field stays Nothing after a Clone, even though the column itself was copied.
                Me.columnTotalComm = MyBase.Columns("TotalComm")
            End Sub
            
        End Class
        
    End Class
    
End Namespace
