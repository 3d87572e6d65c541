' Holds part of a typed DataSet table for end-of-day transaction rows. Private column fields sit
' behind read-only Column properties, and Count and the default Item indexer give typed access to
' the inherited Rows collection. Rows enter the table in one of two ways: the first Add overload
' takes a row that was already built, and the second builds a row from one argument per column,
' sets it through ItemArray in column order, and then attaches it. FindByqEventTrxID looks up a
' row through the table's primary key. Clone and CreateInstance work together so that copies of
' the table keep this typed class. Option Strict Off lets the CType casts and any implicit
' narrowing conversions in this file compile without explicit conversion calls.
Option Strict Off
Option Explicit On

Namespace RS_LimitEngine
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SELDALIX_GenerateEODTransactionDataTable
        Inherits Global.System.Data.TypedTableBase(Of SELDALIX_GenerateEODTransactionRow)
        
        ''' <summary>
        ''' Returns the DataColumn object itself, not any row's value. Pass it to a row's indexer,
        ''' as in row(table.ReversalFlagColumn), to read or write that field. Its ColumnName can
        ''' also be used in Select, Sort or expression strings. The typed Add overload takes this
        ''' value as a Short.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ReversalFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReversalFlag
            End Get
        End Property
        
        ''' <summary>
        ''' Reaching a column through this property skips the name lookup that
        ''' row("TrialBalanceRef") would do on every access. A renamed property also shows up as a
        ''' compile error, whereas a mistyped column-name string fails only at run time.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TrialBalanceRefColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTrialBalanceRef
            End Get
        End Property
        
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
        ''' The typed Add overload takes PurchaseDate as a plain Date, so a row added that way
        ''' always holds a date here and never DBNull. To store DBNull, write DBNull.Value through
        ''' this column after the row is added.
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
        ''' CrossTrade and ContraTrade are both passed to the typed Add overload as Short. Code that
        ''' compares them or sets them through these columns should use values that convert to the
        ''' column's data type.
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
        ''' ParcelID and SellParcelID are both passed to the typed Add overload as strings. They go
        ''' into separate columns, so the value of one is never filled in from the other.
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
        ''' The Add overload passes CshRollOverFlag as an Integer, while ReversalFlag and SettFlag
        ''' are passed as Short. When a value is stored, a DataRow converts it to the column's own
        ''' DataType. A value that cannot be converted throws instead of being silently truncated.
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qInvTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqInvType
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
        ''' ParcelAveFlag and ZeroRatePriceOK are passed to the Add overload as strings, not
        ''' Booleans. Code that tests them must compare against the exact stored text.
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RecalcTranColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecalcTran
            End Get
        End Property
        
        ''' <summary>
        ''' In the Add overload, rates such as UPFrCharRate and BaseCommRate are Double, while
        ''' amounts such as UPFrCharAmt and BaseCommAmt are Decimal. With Option Strict Off, mixing
        ''' the two in arithmetic converts between them silently. Use CDec or CDbl to keep the
        ''' precision you intend.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UPFrCharRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUPFrCharRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UPFrCharAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUPFrCharAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CpgUpFrAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCpgUpFrAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BaseCommRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBaseCommRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BaseCommAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBaseCommAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CpgCommAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCpgCommAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ServiceFeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnServiceFee
            End Get
        End Property
        
        ''' <summary>
        ''' The Add overload passes HWM as a Double, unlike most money-like columns here, which are
        ''' Decimal.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property HWMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHWM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qAgentCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqAgentCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TotalCommColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalComm
            End Get
        End Property
        
        ''' <summary>
        ''' DealerKeyInDate and KeyInDate are separate columns, each with its own by-user column,
        ''' DealerKeyInBy and KeyInBy. The Add overload requires all four.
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
        ''' The lowercase name is kept as it is. Both the property name and the field name use it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property branchColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbranch
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FundCurrencyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFundCurrency
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StockCurrencyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStockCurrency
            End Get
        End Property
        
        ''' <summary>
        ''' DenomPrice is the last element of the ItemArray built in the Add overload, so this
        ''' column must stay last in the table's column order.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DenomPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDenomPrice
            End Get
        End Property
        
        ''' <summary>
        ''' Rows.Count includes rows whose RowState is Deleted until AcceptChanges removes them, so
        ''' this count can be higher than the number of live rows. Browsable(false) hides the
        ''' property from designer property grids.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As SELDALIX_GenerateEODTransactionRow
            Get
                ' Indexes are zero-based. An index outside 0 to Count - 1 throws from the Rows
                ' collection. The cast is checked at run time and only succeeds for rows of the
                ' typed row class, such as those made by NewRow on this table.
                Return CType(Me.Rows(index),SELDALIX_GenerateEODTransactionRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Adds a row that already exists, usually one from NewRow that has had its fields set.
        ''' Rows.Add throws if the row already belongs to this or another table. It also throws if
        ''' the row breaks a constraint, such as a duplicate primary key.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddSELDALIX_GenerateEODTransactionRow(ByVal row As SELDALIX_GenerateEODTransactionRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddSELDALIX_GenerateEODTransactionRow(ByVal qEventTrxID As String, ByVal qTrnCode As String, ByVal qProductType As String, ByVal Remarks As String, ByVal qVoucherID As String, ByVal MasterBuyID As String, ByVal qTranMethod As Short, ByVal qFundCode As String, ByVal TradeDate As Date, ByVal ValueDate As Date, ByVal PayDate As Date, ByVal MaturityDate As Date, ByVal AccDate As Date, ByVal RevDate As Date, ByVal qCPCode As String, ByVal TranPrice As Double, ByVal fTranRefPrice As Double, ByVal WSPrice As Double, ByVal WSYTM As Double, ByVal WSProfit As Decimal, ByVal WSSettledValue As Decimal, ByVal SettCurrency As String, ByVal qBankAccNo As String, ByVal PaymentEntity As String, ByVal qStockCode As String, ByVal StockName As String, ByVal ContractNote As String, ByVal ExchgRateSF As Double, ByVal TranYTM As Double, ByVal SellYTM As Double, ByVal AmortYTM As Double, ByVal UnitFaceValue As Decimal, ByVal CummFV As Decimal, ByVal BaseMasterUnits As Decimal, ByVal CostSC As Decimal, ByVal CostFC As Decimal, ByVal CummCost As Decimal, ByVal SCGrossProceed As Decimal, ByVal SCTranNetProceed As Decimal, ByVal SCNetInvAmt As Decimal, ByVal TranSCControl As Decimal, ByVal SCNetProceed As Decimal, ByVal TranProceed As Decimal, ByVal TranBuyCapital As Decimal, ByVal TranIncome As Decimal, ByVal TranGains As Decimal, ByVal TranAmortAccre As Decimal, ByVal TranPreAcq As Decimal, ByVal TranExpenses As Decimal, ByVal TranFXGnL As Decimal, ByVal MarriedDeal As String, ByVal BrokerageFee As Decimal, ByVal ClearingFee As Decimal, ByVal StampDuty As Decimal, ByVal OtherFee As Decimal, ByVal VAT As Decimal, ByVal VATF As Decimal, ByVal SalesTax As Decimal, ByVal TransactionLevy As Decimal, ByVal GSTRevCharge As Decimal, ByVal CustodianFeeCC As Decimal, ByVal CustodianFeeFC As Decimal, ByVal CustodianCode As String, ByVal CustCurrency As String, ByVal SettFlag As Short, ByVal ReversalFlag As Short, ByVal TrialBalanceRef As String, ByVal qMasterID As String, ByVal qEvtDeclareID As String, ByVal PurchaseDate As Date, ByVal CapProcDate As Date, ByVal ProcessDate As Date, ByVal CrossTrade As Short, ByVal ContraTrade As Short, ByVal LCD As Date, ByVal NCD As Date, ByVal ParcelID As String, ByVal SellParcelID As String, ByVal CshRollOverFlag As Integer, ByVal ShortSellStatus As Integer, ByVal qInvType As String, ByVal CshTrnAccruedValuation As Integer, ByVal ParcelAveFlag As String, ByVal ZeroRatePriceOK As String, ByVal ValMethod As String, ByVal RecalcTran As Short, ByVal UPFrCharRate As Double, ByVal UPFrCharAmt As Decimal, ByVal CpgUpFrAmt As Decimal, ByVal BaseCommRate As Double, ByVal BaseCommAmt As Decimal, ByVal CpgCommAmt As Decimal, ByVal ServiceFee As Decimal, ByVal HWM As Double, ByVal qAgentCode As String, ByVal TotalComm As Decimal, ByVal DealerKeyInDate As Date, ByVal DealerKeyInBy As String, ByVal KeyInDate As Date, ByVal KeyInBy As String, ByVal branch As String, ByVal FundCurrency As String, ByVal StockCurrency As String, ByVal DenomPrice As Double) As SELDALIX_GenerateEODTransactionRow
            ' NewRow returns a detached row with each column's default value. Its columns already
            ' match this table, so the cast to the typed row class succeeds.
            Dim rowSELDALIX_GenerateEODTransactionRow As SELDALIX_GenerateEODTransactionRow = CType(Me.NewRow,SELDALIX_GenerateEODTransactionRow)
            ' ItemArray assigns values by position, so this array must follow the table's column
            ' order exactly. For example, qEventTrxID goes into column 0 and DenomPrice into the
            ' last column. If a parameter or column is moved, values can land in the wrong column
            ' without any error, as long as their types still convert.
            Dim columnValuesArray() As Object = New Object() {qEventTrxID, qTrnCode, qProductType, Remarks, qVoucherID, MasterBuyID, qTranMethod, qFundCode, TradeDate, ValueDate, PayDate, MaturityDate, AccDate, RevDate, qCPCode, TranPrice, fTranRefPrice, WSPrice, WSYTM, WSProfit, WSSettledValue, SettCurrency, qBankAccNo, PaymentEntity, qStockCode, StockName, ContractNote, ExchgRateSF, TranYTM, SellYTM, AmortYTM, UnitFaceValue, CummFV, BaseMasterUnits, CostSC, CostFC, CummCost, SCGrossProceed, SCTranNetProceed, SCNetInvAmt, TranSCControl, SCNetProceed, TranProceed, TranBuyCapital, TranIncome, TranGains, TranAmortAccre, TranPreAcq, TranExpenses, TranFXGnL, MarriedDeal, BrokerageFee, ClearingFee, StampDuty, OtherFee, VAT, VATF, SalesTax, TransactionLevy, GSTRevCharge, CustodianFeeCC, CustodianFeeFC, CustodianCode, CustCurrency, SettFlag, ReversalFlag, TrialBalanceRef, qMasterID, qEvtDeclareID, PurchaseDate, CapProcDate, ProcessDate, CrossTrade, ContraTrade, LCD, NCD, ParcelID, SellParcelID, CshRollOverFlag, ShortSellStatus, qInvType, CshTrnAccruedValuation, ParcelAveFlag, ZeroRatePriceOK, ValMethod, RecalcTran, UPFrCharRate, UPFrCharAmt, CpgUpFrAmt, BaseCommRate, BaseCommAmt, CpgCommAmt, ServiceFee, HWM, qAgentCode, TotalComm, DealerKeyInDate, DealerKeyInBy, KeyInDate, KeyInBy, branch, FundCurrency, StockCurrency, DenomPrice}
            ' The ItemArray setter converts each value to its column's DataType and throws if one
            ' cannot be converted. It is assigned before Rows.Add so that constraint checks on
            ' adding see the full set of values.
            rowSELDALIX_GenerateEODTransactionRow.ItemArray = columnValuesArray
            ' Attaching the row is where the primary key is checked. Adding a second row with the
            ' same qEventTrxID throws a ConstraintException, and nothing is added.
            Me.Rows.Add(rowSELDALIX_GenerateEODTransactionRow)
            ' The returned row is the same object that is now in Rows, with RowState Added until
            ' AcceptChanges is called.
            Return rowSELDALIX_GenerateEODTransactionRow
        End Function
        
        ''' <summary>
        ''' Rows.Find needs the table to have a primary key and throws MissingPrimaryKeyException if
        ''' it has none. Because a single value is passed, the key must consist of one column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqEventTrxID(ByVal qEventTrxID As String) As SELDALIX_GenerateEODTransactionRow
            ' Find returns Nothing when no row matches, and CType passes Nothing through. For
            ' example, looking up an ID that no row holds returns Nothing rather than throwing, so
            ' callers must check the result. String matching follows the table's CaseSensitive
            ' setting.
            Return CType(Me.Rows.Find(New Object() {qEventTrxID}),SELDALIX_GenerateEODTransactionRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' DataTable.Clone copies the schema but no rows, and it builds the new object through
            ' CreateInstance, which makes this cast to the typed table valid.
            Dim cln As SELDALIX_GenerateEODTransactionDataTable = CType(MyBase.Clone,SELDALIX_GenerateEODTransactionDataTable)
            ' InitVars is called on the clone, not on Me, so that the clone's typed column fields
            ' stay in step with the clone's own Columns collection instead of any other table's.
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Base methods such as Clone create new tables through this factory. Without the
            ' override they would produce a plain DataTable, and the CType in Clone would throw
            ' InvalidCastException.
            Return New SELDALIX_GenerateEODTransactionDataTable()
        End Function
        
    End Class
    
End Class
End Namespace
