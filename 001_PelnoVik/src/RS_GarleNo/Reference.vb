' Exposes one typed table of the DsProGenBo data set, whose rows are
' pvLorvoVexPositionTrnGetFWDTrnListRow objects. Each ...Column property hands back a stored
' DataColumn so callers can index rows by column object, while Count and the default Item property
' read through to the underlying Rows collection. Rows enter either as ready-made row objects or
' through the long Add function, which fills a NewRow by position through ItemArray before adding
' it, so argument order must track column order. FindByqEventTrxID looks rows up through the
' table's primary key, and Clone relies on CreateInstance to produce copies of this same typed
' class. Option Strict Off permits implicit narrowing conversions and late binding throughout the
' file.
Option Strict Off
Option Explicit On

Namespace RS_GarleNo
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    

Partial Public Class pvLorvoVexPositionTrnGetFWDTrnListDataTable
    Inherits Global.System.Data.TypedTableBase(Of pvLorvoVexPositionTrnGetFWDTrnListRow)
    
    
    
    
    
    ''' <summary>
    ''' Returns the stored ClearingFee DataColumn field rather than searching Columns by name, so
    ''' repeated calls give the same object; the getter neither creates nor checks the column, so it
    ''' yields Nothing until that field has been assigned. The Add function writes ClearingFee as
    ''' value index 64, so this column must sit at ordinal 64 for the value to land here.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public ReadOnly Property ClearingFeeColumn() As Global.System.Data.DataColumn
        Get
            Return Me.columnClearingFee
        End Get
    End Property
    
    ''' <summary>
    ''' StampDuty is value index 65, directly after ClearingFee; both arguments are Decimal, so
    ''' swapping those two arguments would still compile and would store each fee in the other's
    ''' column.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public ReadOnly Property StampDutyColumn() As Global.System.Data.DataColumn
        Get
            Return Me.columnStampDuty
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public ReadOnly Property OtherFeeColumn() As Global.System.Data.DataColumn
        Get
            Return Me.columnOtherFee
        End Get
    End Property
    
    ''' <summary>
    ''' VAT and VATF are value indexes 67 and 68; like the other fee columns they take Decimal
    ''' arguments, and ItemArray places them purely by position, never by name.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public ReadOnly Property VATColumn() As Global.System.Data.DataColumn
        Get
            Return Me.columnVAT
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public ReadOnly Property VATFColumn() As Global.System.Data.DataColumn
        Get
            Return Me.columnVATF
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public ReadOnly Property SalesTaxColumn() As Global.System.Data.DataColumn
        Get
            Return Me.columnSalesTax
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public ReadOnly Property TransactionLevyColumn() As Global.System.Data.DataColumn
        Get
            Return Me.columnTransactionLevy
        End Get
    End Property
    
    ''' <summary>
    ''' GSTRevCharge, index 71, closes the run of eight Decimal fee values that starts at
    ''' ClearingFee, index 64.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public ReadOnly Property GSTRevChargeColumn() As Global.System.Data.DataColumn
        Get
            Return Me.columnGSTRevCharge
        End Get
    End Property
    
    ''' <summary>
    ''' CustodianFeeCC and CustodianFeeFC sit at indexes 72 and 73 and are both Decimal, so the two
    ''' custodian amounts rely on argument order alone to stay apart.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public ReadOnly Property CustodianFeeCCColumn() As Global.System.Data.DataColumn
        Get
            Return Me.columnCustodianFeeCC
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public ReadOnly Property CustodianFeeFCColumn() As Global.System.Data.DataColumn
        Get
            Return Me.columnCustodianFeeFC
        End Get
    End Property
    
    ''' <summary>
    ''' CustodianCode, index 74, opens a run of five String values that continues through
    ''' CustDebitGL, CustCreditGL and CustSettleID to CustCurrency at index 78.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public ReadOnly Property CustodianCodeColumn() As Global.System.Data.DataColumn
        Get
            Return Me.columnCustodianCode
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public ReadOnly Property CustDebitGLColumn() As Global.System.Data.DataColumn
        Get
            Return Me.columnCustDebitGL
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public ReadOnly Property CustCreditGLColumn() As Global.System.Data.DataColumn
        Get
            Return Me.columnCustCreditGL
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public ReadOnly Property CustSettleIDColumn() As Global.System.Data.DataColumn
        Get
            Return Me.columnCustSettleID
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public ReadOnly Property CustCurrencyColumn() As Global.System.Data.DataColumn
        Get
            Return Me.columnCustCurrency
        End Get
    End Property
    
    ''' <summary>
    ''' SettFlag and ReversalFlag, indexes 79 and 80, arrive as Short, whereas the Add function
    ''' takes CshRollOverFlag as Integer and ParcelAveFlag as String.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public ReadOnly Property SettFlagColumn() As Global.System.Data.DataColumn
        Get
            Return Me.columnSettFlag
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public ReadOnly Property ReversalFlagColumn() As Global.System.Data.DataColumn
        Get
            Return Me.columnReversalFlag
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public ReadOnly Property TrialBalanceRefColumn() As Global.System.Data.DataColumn
        Get
            Return Me.columnTrialBalanceRef
        End Get
    End Property
    
    ''' <summary>
    ''' qMasterID is index 82 and is followed by qEvtDeclareID at 83; both are passed as String.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public ReadOnly Property qMasterIDColumn() As Global.System.Data.DataColumn
        Get
            Return Me.columnqMasterID
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public ReadOnly Property qEvtDeclareIDColumn() As Global.System.Data.DataColumn
        Get
            Return Me.columnqEvtDeclareID
        End Get
    End Property
    
    ''' <summary>
    ''' PurchaseDate, CapProcDate and ProcessDate occupy indexes 84 to 86; because the Add function
    ''' takes them as Date, a value type, a caller can't pass a null through it, and passing Nothing
    ''' stores #1/1/0001# rather than DBNull.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public ReadOnly Property PurchaseDateColumn() As Global.System.Data.DataColumn
        Get
            Return Me.columnPurchaseDate
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public ReadOnly Property CapProcDateColumn() As Global.System.Data.DataColumn
        Get
            Return Me.columnCapProcDate
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public ReadOnly Property ProcessDateColumn() As Global.System.Data.DataColumn
        Get
            Return Me.columnProcessDate
        End Get
    End Property
    
    ''' <summary>
    ''' CrossTrade and ContraTrade are indexes 87 and 88 and, like the settlement flags, are passed
    ''' as Short.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public ReadOnly Property CrossTradeColumn() As Global.System.Data.DataColumn
        Get
            Return Me.columnCrossTrade
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public ReadOnly Property ContraTradeColumn() As Global.System.Data.DataColumn
        Get
            Return Me.columnContraTrade
        End Get
    End Property
    
    ''' <summary>
    ''' LCD and NCD are indexes 89 and 90 and, being Date arguments, are always written with a
    ''' concrete date by the Add function.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public ReadOnly Property LCDColumn() As Global.System.Data.DataColumn
        Get
            Return Me.columnLCD
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public ReadOnly Property NCDColumn() As Global.System.Data.DataColumn
        Get
            Return Me.columnNCD
        End Get
    End Property
    
    ''' <summary>
    ''' ParcelID and SellParcelID are adjacent String values at indexes 91 and 92, so reversing
    ''' those two arguments would silently swap them.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public ReadOnly Property ParcelIDColumn() As Global.System.Data.DataColumn
        Get
            Return Me.columnParcelID
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public ReadOnly Property SellParcelIDColumn() As Global.System.Data.DataColumn
        Get
            Return Me.columnSellParcelID
        End Get
    End Property
    
    ''' <summary>
    ''' CshRollOverFlag, index 93, is taken as Integer, as are ShortSellStatus at 94 and
    ''' CshTrnAccruedValuation at 97.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public ReadOnly Property CshRollOverFlagColumn() As Global.System.Data.DataColumn
        Get
            Return Me.columnCshRollOverFlag
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public ReadOnly Property ShortSellStatusColumn() As Global.System.Data.DataColumn
        Get
            Return Me.columnShortSellStatus
        End Get
    End Property
    
    ''' <summary>
    ''' qInvType and BCC follow at indexes 95 and 96, both passed as String.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public ReadOnly Property qInvTypeColumn() As Global.System.Data.DataColumn
        Get
            Return Me.columnqInvType
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public ReadOnly Property BCCColumn() As Global.System.Data.DataColumn
        Get
            Return Me.columnBCC
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public ReadOnly Property CshTrnAccruedValuationColumn() As Global.System.Data.DataColumn
        Get
            Return Me.columnCshTrnAccruedValuation
        End Get
    End Property
    
    ''' <summary>
    ''' ParcelAveFlag, index 98, is a String despite its name, as are ZeroRatePriceOK at 99 and
    ''' ValMethod at 100.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public ReadOnly Property ParcelAveFlagColumn() As Global.System.Data.DataColumn
        Get
            Return Me.columnParcelAveFlag
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public ReadOnly Property ZeroRatePriceOKColumn() As Global.System.Data.DataColumn
        Get
            Return Me.columnZeroRatePriceOK
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public ReadOnly Property ValMethodColumn() As Global.System.Data.DataColumn
        Get
            Return Me.columnValMethod
        End Get
    End Property
    
    ''' <summary>
    ''' DealerKeyInDate and DealerKeyInBy (indexes 101 and 102) form a Date-then-String pair, the
    ''' same shape as KeyInDate and KeyInBy at 103 and 104.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public ReadOnly Property DealerKeyInDateColumn() As Global.System.Data.DataColumn
        Get
            Return Me.columnDealerKeyInDate
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public ReadOnly Property DealerKeyInByColumn() As Global.System.Data.DataColumn
        Get
            Return Me.columnDealerKeyInBy
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public ReadOnly Property KeyInDateColumn() As Global.System.Data.DataColumn
        Get
            Return Me.columnKeyInDate
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public ReadOnly Property KeyInByColumn() As Global.System.Data.DataColumn
        Get
            Return Me.columnKeyInBy
        End Get
    End Property
    
    ''' <summary>
    ''' ValCode is the final value, index 105, so the Add function supplies 106 values in all; a new
    ''' column has to appear in both its parameter list and its array at the matching position.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public ReadOnly Property ValCodeColumn() As Global.System.Data.DataColumn
        Get
            Return Me.columnValCode
        End Get
    End Property
    
    ''' <summary>
    ''' Hidden from designer property lists by Browsable(False); reads Rows.Count, which is 0 for an
    ''' empty table and still counts rows marked Deleted until AcceptChanges removes them.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(False)>  _
    Public ReadOnly Property Count() As Integer
        Get
            Return Me.Rows.Count
        End Get
    End Property
    
    ''' <summary>
    ''' Casts the row at the given zero-based position to the typed row; an index below 0 or at or
    ''' beyond Count makes the Rows collection throw IndexOutOfRangeException.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Default ReadOnly Property Item(ByVal index As Integer) As pvLorvoVexPositionTrnGetFWDTrnListRow
        Get
            Return CType(Me.Rows(index),pvLorvoVexPositionTrnGetFWDTrnListRow)
        End Get
    End Property
    
    ''' <summary>
    ''' Adds a row the caller has already built; Rows.Add throws ArgumentException if the row
    ''' already belongs to this or another table, and ConstraintException if it breaks a unique or
    ''' key constraint.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Overloads Sub AddpvLorvoVexPositionTrnGetFWDTrnListRow(ByVal row As pvLorvoVexPositionTrnGetFWDTrnListRow)
        Me.Rows.Add(row)
    End Sub
    
    ''' <summary>
    ''' Builds and adds a row from 106 positional arguments in one call and returns it; each
    ''' argument maps to the column at the same ordinal, not to a column of the same name.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Overloads Function AddpvLorvoVexPositionTrnGetFWDTrnListRow(ByVal qEventTrxID As String, ByVal qTrnCode As String, ByVal qProductType As String, ByVal Remarks As String, ByVal SettleID As String, ByVal SettleGroup As String, ByVal qVoucherID As String, ByVal MasterBuyID As String, ByVal qTranMethod As Short, ByVal qFundCode As String, ByVal qCDSAcc As String, ByVal TradeDate As Date, ByVal ValueDate As Date, ByVal PayDate As Date, ByVal MaturityDate As Date, ByVal AccDate As Date, ByVal RevDate As Date, ByVal qAssetAccType As String, ByVal qCPCode As String, ByVal TranPrice As Double, ByVal fTranRefPrice As Double, ByVal WSPrice As Double, ByVal WSYTM As Double, ByVal WSProfit As Decimal, ByVal WSSettledValue As Decimal, ByVal SettCurrency As String, ByVal qBankAccNo As String, ByVal PaymentEntity As String, ByVal qStockCode As String, ByVal ContractNote As String, ByVal ExchgRateSF As Double, ByVal TranYTM As Double, ByVal SellYTM As Double, ByVal AmortYTM As Double, ByVal UnitFaceValue As Decimal, ByVal CummFV As Decimal, ByVal BaseMasterUnits As Decimal, ByVal ExFaceValue As Decimal, ByVal CostSC As Decimal, ByVal CostFC As Decimal, ByVal CummCost As Decimal, ByVal SCGrossProceed As Decimal, ByVal TranSCControl As Decimal, ByVal AccSCControl As String, ByVal SCNetProceed As Decimal, ByVal AccSCNetProceed As String, ByVal TranProceed As Decimal, ByVal AccProceed As String, ByVal TranBuyCapital As Decimal, ByVal AccCapital As String, ByVal TranIncome As Decimal, ByVal AccTI As String, ByVal TranGains As Decimal, ByVal AccGain As String, ByVal TranAmortAccre As Decimal, ByVal AccAmortAccre As String, ByVal TranPreAcq As Decimal, ByVal AccPreAcq As String, ByVal TranExpenses As Decimal, ByVal AccExpenses As String, ByVal TranFXGnL As Decimal, ByVal AccFXGnL As String, ByVal MarriedDeal As String, ByVal BrokerageFee As Decimal, ByVal ClearingFee As Decimal, ByVal StampDuty As Decimal, ByVal OtherFee As Decimal, ByVal VAT As Decimal, ByVal VATF As Decimal, ByVal SalesTax As Decimal, ByVal TransactionLevy As Decimal, ByVal GSTRevCharge As Decimal, ByVal CustodianFeeCC As Decimal, ByVal CustodianFeeFC As Decimal, ByVal CustodianCode As String, ByVal CustDebitGL As String, ByVal CustCreditGL As String, ByVal CustSettleID As String, ByVal CustCurrency As String, ByVal SettFlag As Short, ByVal ReversalFlag As Short, ByVal TrialBalanceRef As String, ByVal qMasterID As String, ByVal qEvtDeclareID As String, ByVal PurchaseDate As Date, ByVal CapProcDate As Date, ByVal ProcessDate As Date, ByVal CrossTrade As Short, ByVal ContraTrade As Short, ByVal LCD As Date, ByVal NCD As Date, ByVal ParcelID As String, ByVal SellParcelID As String, ByVal CshRollOverFlag As Integer, ByVal ShortSellStatus As Integer, ByVal qInvType As String, ByVal BCC As String, ByVal CshTrnAccruedValuation As Integer, ByVal ParcelAveFlag As String, ByVal ZeroRatePriceOK As String, ByVal ValMethod As String, ByVal DealerKeyInDate As Date, ByVal DealerKeyInBy As String, ByVal KeyInDate As Date, ByVal KeyInBy As String, ByVal ValCode As String) As pvLorvoVexPositionTrnGetFWDTrnListRow
        ' NewRow gives a detached row carrying this table's columns and their defaults, so nothing
        ' shows in Rows until the Add below.
        Dim rowpvLorvoVexPositionTrnGetFWDTrnListRow As pvLorvoVexPositionTrnGetFWDTrnListRow = CType(Me.NewRow,pvLorvoVexPositionTrnGetFWDTrnListRow)
        ' Values are listed in parameter order and ItemArray places them by index: qEventTrxID
        ' goes to ordinal 0, TradeDate (the twelfth argument) to ordinal 11, and ValCode to
        ' ordinal 105.
        Dim columnValuesArray() As Object = New Object() {qEventTrxID, qTrnCode, qProductType, Remarks, SettleID, SettleGroup, qVoucherID, MasterBuyID, qTranMethod, qFundCode, qCDSAcc, TradeDate, ValueDate, PayDate, MaturityDate, AccDate, RevDate, qAssetAccType, qCPCode, TranPrice, fTranRefPrice, WSPrice, WSYTM, WSProfit, WSSettledValue, SettCurrency, qBankAccNo, PaymentEntity, qStockCode, ContractNote, ExchgRateSF, TranYTM, SellYTM, AmortYTM, UnitFaceValue, CummFV, BaseMasterUnits, ExFaceValue, CostSC, CostFC, CummCost, SCGrossProceed, TranSCControl, AccSCControl, SCNetProceed, AccSCNetProceed, TranProceed, AccProceed, TranBuyCapital, AccCapital, TranIncome, AccTI, TranGains, AccGain, TranAmortAccre, AccAmortAccre, TranPreAcq, AccPreAcq, TranExpenses, AccExpenses, TranFXGnL, AccFXGnL, MarriedDeal, BrokerageFee, ClearingFee, StampDuty, OtherFee, VAT, VATF, SalesTax, TransactionLevy, GSTRevCharge, CustodianFeeCC, CustodianFeeFC, CustodianCode, CustDebitGL, CustCreditGL, CustSettleID, CustCurrency, SettFlag, ReversalFlag, TrialBalanceRef, qMasterID, qEvtDeclareID, PurchaseDate, CapProcDate, ProcessDate, CrossTrade, ContraTrade, LCD, NCD, ParcelID, SellParcelID, CshRollOverFlag, ShortSellStatus, qInvType, BCC, CshTrnAccruedValuation, ParcelAveFlag, ZeroRatePriceOK, ValMethod, DealerKeyInDate, DealerKeyInBy, KeyInDate, KeyInBy, ValCode}
        ' Setting ItemArray before the row joins the table means the row is complete when Rows.Add
        ' checks constraints; a value that can't be converted to its column's type makes this
        ' assignment throw, as does an array longer than the column count.
        rowpvLorvoVexPositionTrnGetFWDTrnListRow.ItemArray = columnValuesArray
        ' If Add throws, the row stays detached and the function exits without returning it,
        ' leaving the table unchanged.
        Me.Rows.Add(rowpvLorvoVexPositionTrnGetFWDTrnListRow)
        ' Returns the same row object that now lives in the table, so later edits through it
        ' change the stored row.
        Return rowpvLorvoVexPositionTrnGetFWDTrnListRow
    End Function
    
    ''' <summary>
    ''' Looks a row up by qEventTrxID through Rows.Find, which searches on the table's primary key;
    ''' it returns Nothing when no row matches and throws MissingPrimaryKeyException when no primary
    ''' key is set.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Function FindByqEventTrxID(ByVal qEventTrxID As String) As pvLorvoVexPositionTrnGetFWDTrnListRow
        Return CType(Me.Rows.Find(New Object() {qEventTrxID}),pvLorvoVexPositionTrnGetFWDTrnListRow)
    End Function
    
    ''' <summary>
    ''' DataTable.Clone copies schema, constraints and settings but no rows, building the copy
    ''' through CreateInstance, which is why the cast to this table type holds; InitVars then runs
    ''' on the copy before it is returned.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataTable
        Dim cln As pvLorvoVexPositionTrnGetFWDTrnListDataTable = CType(MyBase.Clone,pvLorvoVexPositionTrnGetFWDTrnListDataTable)
        cln.InitVars
        Return cln
    End Function
    
    ''' <summary>
    ''' DataTable calls CreateInstance whenever it needs a blank table of the same kind, as Clone
    ''' does above; returning this typed class instead of a plain DataTable keeps the copy's typed
    ''' members available and keeps the CType in Clone from failing.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
        Return New pvLorvoVexPositionTrnGetFWDTrnListDataTable()
    End Function
    
End Class

End Class
End Namespace
