' Rebinds the typed table's cached column fields to the DataColumn objects that its base Columns
' collection holds, looking each one up by column name. The table is nested inside the DsProGenBo
' DataSet and typed over SELDALIX_GenerateEODTransactionRow, so after this runs the fields refer
' to the same column instances the collection holds rather than stale ones. Option Strict Off
' allows implicit narrowing conversions and late binding in this file, while Option Explicit On
' still requires every variable to be declared.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization


Namespace RenvaNor
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class SELDALIX_GenerateEODTransactionDataTable
            Inherits Global.System.Data.TypedTableBase(Of SELDALIX_GenerateEODTransactionRow)
            
            ''' <summary>
            ''' Each assignment replaces one field with whatever the DataColumnCollection indexer
            ''' returns for that name; that indexer returns Nothing rather than throwing when no
            ''' column has the name, so a schema without one of these columns leaves the matching
            ''' field Nothing instead of failing here. Every line only reads MyBase.Columns and
            ''' writes its own distinct field, so the lines carry no order dependency and can be
            ''' added, removed or reordered one at a time. DebuggerNonUserCode makes the debugger
            ''' step over this method by default.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Each string key must match the ColumnName the table defines for that column;
                ' renaming a column in the schema without changing its key here silently leaves
                ' the field set to Nothing.
                Me.columnqEventTrxID = MyBase.Columns("qEventTrxID")
                Me.columnqTrnCode = MyBase.Columns("qTrnCode")
                Me.columnqProductType = MyBase.Columns("qProductType")
                Me.columnRemarks = MyBase.Columns("Remarks")
                Me.columnqVoucherID = MyBase.Columns("qVoucherID")
                Me.columnMasterBuyID = MyBase.Columns("MasterBuyID")
                Me.columnqTranMethod = MyBase.Columns("qTranMethod")
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                ' The date fields, like all the others, are only references to column objects;
                ' nothing here reads, converts or validates row values, so data types, defaults
                ' and null handling come entirely from the columns themselves.
                Me.columnTradeDate = MyBase.Columns("TradeDate")
                Me.columnValueDate = MyBase.Columns("ValueDate")
                Me.columnPayDate = MyBase.Columns("PayDate")
                Me.columnMaturityDate = MyBase.Columns("MaturityDate")
                Me.columnAccDate = MyBase.Columns("AccDate")
                Me.columnRevDate = MyBase.Columns("RevDate")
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
                Me.columnStockName = MyBase.Columns("StockName")
                Me.columnContractNote = MyBase.Columns("ContractNote")
                Me.columnExchgRateSF = MyBase.Columns("ExchgRateSF")
                Me.columnTranYTM = MyBase.Columns("TranYTM")
                Me.columnSellYTM = MyBase.Columns("SellYTM")
                Me.columnAmortYTM = MyBase.Columns("AmortYTM")
                Me.columnUnitFaceValue = MyBase.Columns("UnitFaceValue")
                Me.columnCummFV = MyBase.Columns("CummFV")
                Me.columnBaseMasterUnits = MyBase.Columns("BaseMasterUnits")
                ' Rebinding does not touch existing rows: values already stored stay with the
                ' column objects, and only the cached references held by this table change.
                Me.columnCostSC = MyBase.Columns("CostSC")
                Me.columnCostFC = MyBase.Columns("CostFC")
                Me.columnCummCost = MyBase.Columns("CummCost")
                Me.columnSCGrossProceed = MyBase.Columns("SCGrossProceed")
                Me.columnSCTranNetProceed = MyBase.Columns("SCTranNetProceed")
                Me.columnSCNetInvAmt = MyBase.Columns("SCNetInvAmt")
                Me.columnTranSCControl = MyBase.Columns("TranSCControl")
                Me.columnSCNetProceed = MyBase.Columns("SCNetProceed")
                Me.columnTranProceed = MyBase.Columns("TranProceed")
                Me.columnTranBuyCapital = MyBase.Columns("TranBuyCapital")
                Me.columnTranIncome = MyBase.Columns("TranIncome")
                Me.columnTranGains = MyBase.Columns("TranGains")
                Me.columnTranAmortAccre = MyBase.Columns("TranAmortAccre")
                Me.columnTranPreAcq = MyBase.Columns("TranPreAcq")
                Me.columnTranExpenses = MyBase.Columns("TranExpenses")
                Me.columnTranFXGnL = MyBase.Columns("TranFXGnL")
                Me.columnMarriedDeal = MyBase.Columns("MarriedDeal")
                ' The fee and tax columns are looked up in the same way as the rest, with no
                ' arithmetic or cross-checks between them; any totals or relations between these
                ' amounts are not enforced by this method.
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
                Me.columnCustCurrency = MyBase.Columns("CustCurrency")
                ' A column present in Columns but with no assignment here is still part of the
                ' table and still holds its data; it just gets no cached field from this method.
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
                ' ParcelID and SellParcelID are resolved by separate lookups, so one missing from
                ' the schema has no effect on the other, and the same holds for every pair of
                ' fields in this method.
                Me.columnParcelID = MyBase.Columns("ParcelID")
                Me.columnSellParcelID = MyBase.Columns("SellParcelID")
                Me.columnCshRollOverFlag = MyBase.Columns("CshRollOverFlag")
                Me.columnShortSellStatus = MyBase.Columns("ShortSellStatus")
                Me.columnqInvType = MyBase.Columns("qInvType")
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
                Me.columnHWM = MyBase.Columns("HWM")
                Me.columnqAgentCode = MyBase.Columns("qAgentCode")
                Me.columnTotalComm = MyBase.Columns("TotalComm")
                Me.columnDealerKeyInDate = MyBase.Columns("DealerKeyInDate")
                Me.columnDealerKeyInBy = MyBase.Columns("DealerKeyInBy")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
                Me.columnbranch = MyBase.Columns("branch")
                Me.columnFundCurrency = MyBase.Columns("FundCurrency")
                Me.columnStockCurrency = MyBase.Columns("StockCurrency")
                ' This is the final lookup; after the method returns, each listed field holds
                ' either its matching column or Nothing. No check follows, so a missing column
                ' surfaces only later, when some code uses the field that was left Nothing.
                Me.columnDenomPrice = MyBase.Columns("DenomPrice")
            End Sub
            
        End Class
        
    End Class
    
End Namespace
