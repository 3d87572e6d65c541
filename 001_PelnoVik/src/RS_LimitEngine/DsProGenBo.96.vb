Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization


Namespace RS_LimitEngine
Partial Public Class DsProGenBo
    Inherits DataSet
    
    Partial Public Class pvLorvoVexPositionTrnGetFWDTrnListDataTable
        Inherits TypedTableBase(Of pvLorvoVexPositionTrnGetFWDTrnListRow)
        
        ''' <summary>
        ''' Callers get these column objects directly. They can pass them to row indexers, Select
        ''' filters or expressions, so a rename only has to follow the property and not every string
        ''' lookup.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ClearingFeeColumn() As DataColumn
            Get
                ' The add overload passes ClearingFee as a Decimal at index 64 of its value array,
                ' counting from 0. This property reads a field rather than looking the column up
                ' by name. It therefore returns whatever column the last InitVars call stored.
                Return Me.columnClearingFee
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StampDutyColumn() As DataColumn
            Get
                ' StampDuty sits at index 65 and is passed as a Decimal. On a row where this
                ' column holds DBNull, row(table.StampDutyColumn) returns DBNull.Value, not zero,
                ' so check row.IsNull(column) before casting.
                Return Me.columnStampDuty
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OtherFeeColumn() As DataColumn
            Get
                ' OtherFee is index 66 in the add overload, passed as a Decimal. Writing through
                ' row(table.OtherFeeColumn) = value on an Unchanged row marks that row Modified.
                Return Me.columnOtherFee
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property VATColumn() As DataColumn
            Get
                ' VAT is index 67, passed as a Decimal. It is immediately followed by VATF.
                Return Me.columnVAT
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property VATFColumn() As DataColumn
            Get
                ' VATF is index 68. It and VAT are both Decimal parameters, so swapping the two
                ' arguments in a call to the add overload causes no conversion error. The values
                ' are stored in each other's columns.
                Return Me.columnVATF
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SalesTaxColumn() As DataColumn
            Get
                ' SalesTax is index 69, passed as a Decimal. A filter can name it through this
                ' property, for example table.Select(table.SalesTaxColumn.ColumnName & " > 0").
                Return Me.columnSalesTax
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TransactionLevyColumn() As DataColumn
            Get
                ' TransactionLevy is index 70 and is passed as a Decimal. Seven fee values of the
                ' same type follow ClearingFee in a row, from ClearingFee through GSTRevCharge. An
                ' argument shifted by one among them still converts cleanly.
                Return Me.columnTransactionLevy
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GSTRevChargeColumn() As DataColumn
            Get
                ' GSTRevCharge is index 71, passed as a Decimal. A DataView over this table can
                ' sort on it by setting Sort to this column's ColumnName.
                Return Me.columnGSTRevCharge
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CustodianFeeCCColumn() As DataColumn
            Get
                ' CustodianFeeCC is index 72 and is passed as a Decimal. It pairs with
                ' CustodianFeeFC at index 73, which also takes a Decimal.
                Return Me.columnCustodianFeeCC
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CustodianFeeFCColumn() As DataColumn
            Get
                ' CustodianFeeFC is index 73. It is the last Decimal in the run that starts at
                ' BrokerageFee, index 63. After it, the next five values, indexes 74 through 78,
                ' are strings.
                Return Me.columnCustodianFeeFC
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CustodianCodeColumn() As DataColumn
            Get
                ' CustodianCode is index 74, passed as a String. A String argument may be Nothing,
                ' whereas the Decimal and Date parameters of the add overload always carry a
                ' value.
                Return Me.columnCustodianCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CustDebitGLColumn() As DataColumn
            Get
                ' CustDebitGL is index 75, passed as a String. The add overload only converts it
                ' to the column's type. No format or length check happens in this table.
                Return Me.columnCustDebitGL
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CustCreditGLColumn() As DataColumn
            Get
                ' CustCreditGL is index 76 and is a String. It is adjacent to CustDebitGL with the
                ' same parameter type, so a swapped pair of arguments is stored without any error.
                Return Me.columnCustCreditGL
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CustSettleIDColumn() As DataColumn
            Get
                ' CustSettleID is index 77, passed as a String. FindByqEventTrxID does not search
                ' this column. To look rows up by it, use Select with a filter on this column's
                ' ColumnName.
                Return Me.columnCustSettleID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CustCurrencyColumn() As DataColumn
            Get
                ' CustCurrency is index 78, passed as a String. It is the last of the five
                ' custodian string values before the two Short flags.
                Return Me.columnCustCurrency
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SettFlagColumn() As DataColumn
            Get
                ' SettFlag is index 79, passed as a Short. The stored type is this column's
                ' DataType, into which ItemArray converts the Short. A caller comparing it through
                ' the untyped indexer should cast to that type.
                Return Me.columnSettFlag
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ReversalFlagColumn() As DataColumn
            Get
                ' ReversalFlag is index 80 and is passed as a Short. A filter such as
                ' ReversalFlagColumn.ColumnName & " = 1" selects rows by its value, and rows whose
                ' value is DBNull never match an equality test.
                Return Me.columnReversalFlag
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TrialBalanceRefColumn() As DataColumn
            Get
                ' TrialBalanceRef is index 81, passed as a String. It closes the block of
                ' properties before the q-prefixed qMasterID.
                Return Me.columnTrialBalanceRef
            End Get
        End Property
        
        ''' <summary>
        ''' Names starting with a lowercase q are kept as declared, because the column names must
        ''' match the service's data exactly for loading to bind values.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qMasterIDColumn() As DataColumn
            Get
                ' qMasterID is index 82 in the value array and is passed as a String.
                Return Me.columnqMasterID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qEvtDeclareIDColumn() As DataColumn
            Get
                ' qEvtDeclareID is index 83, passed as a String. Like qMasterID, it is a plain
                ' column here. Only qEventTrxID is used as the lookup key in FindByqEventTrxID.
                Return Me.columnqEvtDeclareID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PurchaseDateColumn() As DataColumn
            Get
                ' PurchaseDate is index 84 and is passed as a non-nullable Date. A row built by
                ' the add overload always stores a date here, even if the caller passes the
                ' default Date value.
                Return Me.columnPurchaseDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CapProcDateColumn() As DataColumn
            Get
                ' CapProcDate is index 85 and is a Date. It is one of three adjacent Date values,
                ' with PurchaseDate before it and ProcessDate after it. A shifted argument among
                ' them still converts and lands in the neighbouring column.
                Return Me.columnCapProcDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ProcessDateColumn() As DataColumn
            Get
                ' ProcessDate is index 86, passed as a Date. DataView filters compare dates with
                ' literals written as #...# around the value, naming the column by this property's
                ' ColumnName.
                Return Me.columnProcessDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CrossTradeColumn() As DataColumn
            Get
                ' CrossTrade is index 87, passed as a Short. It and ContraTrade are adjacent Short
                ' parameters in the add overload, so their order in a call must match the
                ' declaration.
                Return Me.columnCrossTrade
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ContraTradeColumn() As DataColumn
            Get
                ' ContraTrade is index 88 and is passed as a Short. It is the last Short before
                ' the LCD and NCD Date values.
                Return Me.columnContraTrade
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LCDColumn() As DataColumn
            Get
                ' LCD is index 89 in the value array and is passed as a Date.
                Return Me.columnLCD
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NCDColumn() As DataColumn
            Get
                ' NCD is index 90, passed as a Date. Like every Date parameter of the add
                ' overload, it cannot be left DBNull through that overload.
                Return Me.columnNCD
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ParcelIDColumn() As DataColumn
            Get
                ' ParcelID is index 91, passed as a String. SellParcelID follows it with the same
                ' type, so these two arguments are easy to swap without any error.
                Return Me.columnParcelID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SellParcelIDColumn() As DataColumn
            Get
                ' SellParcelID is index 92 and is passed as a String. The add overload does not
                ' compare it with ParcelID.
                Return Me.columnSellParcelID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CshRollOverFlagColumn() As DataColumn
            Get
                ' CshRollOverFlag is index 93, passed as an Integer. Unlike SettFlag,
                ' ReversalFlag, CrossTrade and ContraTrade, it is not a Short parameter, so
                ' callers must not assume all the flag arguments share one type.
                Return Me.columnCshRollOverFlag
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ShortSellStatusColumn() As DataColumn
            Get
                ' ShortSellStatus is index 94, passed as an Integer. It is adjacent to
                ' CshRollOverFlag, which has the same parameter type.
                Return Me.columnShortSellStatus
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qInvTypeColumn() As DataColumn
            Get
                ' qInvType is index 95 in the add overload and is passed as a String.
                Return Me.columnqInvType
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BCCColumn() As DataColumn
            Get
                ' BCC is index 96 and is passed as a String.
                Return Me.columnBCC
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CshTrnAccruedValuationColumn() As DataColumn
            Get
                ' CshTrnAccruedValuation is index 97 and is passed as an Integer. It is the only
                ' Integer among the last ten values of the array. The strings ParcelAveFlag,
                ' ZeroRatePriceOK and ValMethod follow it.
                Return Me.columnCshTrnAccruedValuation
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ParcelAveFlagColumn() As DataColumn
            Get
                ' ParcelAveFlag is index 98, passed as a String rather than a number or Short. A
                ' filter on it must therefore compare against a quoted string literal.
                Return Me.columnParcelAveFlag
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ZeroRatePriceOKColumn() As DataColumn
            Get
                ' ZeroRatePriceOK is index 99 and is passed as a String. As with ParcelAveFlag, a
                ' Select filter on it quotes the compared value.
                Return Me.columnZeroRatePriceOK
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ValMethodColumn() As DataColumn
            Get
                ' ValMethod is index 100 in the add overload, passed as a String.
                Return Me.columnValMethod
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DealerKeyInDateColumn() As DataColumn
            Get
                ' DealerKeyInDate is index 101, passed as a Date. Together with DealerKeyInBy it
                ' forms a date-then-user pair. KeyInDate and KeyInBy repeat that pattern.
                Return Me.columnDealerKeyInDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DealerKeyInByColumn() As DataColumn
            Get
                ' DealerKeyInBy is index 102 and is passed as a String.
                Return Me.columnDealerKeyInBy
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInDateColumn() As DataColumn
            Get
                ' KeyInDate is index 103, passed as a Date. It is distinct from DealerKeyInDate at
                ' index 101, so the two dates must be passed in that order.
                Return Me.columnKeyInDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInByColumn() As DataColumn
            Get
                ' KeyInBy is index 104 and is passed as a String.
                Return Me.columnKeyInBy
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ValCodeColumn() As DataColumn
            Get
                ' ValCode is index 105, the last element. The value array therefore holds 106
                ' values, and ItemArray requires no more values than the table has columns.
                Return Me.columnValCode
            End Get
        End Property
        
        ''' <summary>
        ''' Rows.Count includes rows marked Deleted until AcceptChanges runs, so this is not always
        ''' the number of live transactions. Browsable(false) keeps it out of designer property
        ''' grids.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' If rows only ever come from the add overloads, Count equals the number of Add
                ' calls that did not throw. For example, three calls where the second throws leave
                ' Count at 2.
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Rows(index) throws IndexOutOfRangeException when index is below zero or not below Count.
        ''' The result is cast to the typed row so callers can use its typed accessors.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As pvLorvoVexPositionTrnGetFWDTrnListRow
            Get
                ' Valid indexes run from 0 to Count - 1. With Count 2, Item(1) is the last row and
                ' Item(2) throws. The order follows Rows, not any DataView sort, and a row marked
                ' Deleted is still returned here.
                Return CType(Me.Rows(index),pvLorvoVexPositionTrnGetFWDTrnListRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The row should come from this table's NewRow and must not already be attached to a
        ''' table. Otherwise DataRowCollection.Add throws ArgumentException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddpvLorvoVexPositionTrnGetFWDTrnListRow(ByVal row As pvLorvoVexPositionTrnGetFWDTrnListRow)
            ' The caller's own row object is attached as it is, and its RowState becomes Added.
            ' Later edits to that object therefore change this table directly.
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds and attaches a row in one call. Every parameter is a non-nullable value or a
        ''' string, so this overload cannot leave a date or number column as DBNull. To keep a
        ''' column null, use NewRow, set only the needed columns, and pass the row to the other
        ''' overload.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddpvLorvoVexPositionTrnGetFWDTrnListRow( _
                    ByVal qEventTrxID As String,  _
                    ByVal qTrnCode As String,  _
                    ByVal qProductType As String,  _
                    ByVal Remarks As String,  _
                    ByVal SettleID As String,  _
                    ByVal SettleGroup As String,  _
                    ByVal qVoucherID As String,  _
                    ByVal MasterBuyID As String,  _
                    ByVal qTranMethod As Short,  _
                    ByVal qFundCode As String,  _
                    ByVal qCDSAcc As String,  _
                    ByVal TradeDate As Date,  _
                    ByVal ValueDate As Date,  _
                    ByVal PayDate As Date,  _
                    ByVal MaturityDate As Date,  _
                    ByVal AccDate As Date,  _
                    ByVal RevDate As Date,  _
                    ByVal qAssetAccType As String,  _
                    ByVal qCPCode As String,  _
                    ByVal TranPrice As Double,  _
                    ByVal fTranRefPrice As Double,  _
                    ByVal WSPrice As Double,  _
                    ByVal WSYTM As Double,  _
                    ByVal WSProfit As Decimal,  _
                    ByVal WSSettledValue As Decimal,  _
                    ByVal SettCurrency As String,  _
                    ByVal qBankAccNo As String,  _
                    ByVal PaymentEntity As String,  _
                    ByVal qStockCode As String,  _
                    ByVal ContractNote As String,  _
                    ByVal ExchgRateSF As Double,  _
                    ByVal TranYTM As Double,  _
                    ByVal SellYTM As Double,  _
                    ByVal AmortYTM As Double,  _
                    ByVal UnitFaceValue As Decimal,  _
                    ByVal CummFV As Decimal,  _
                    ByVal BaseMasterUnits As Decimal,  _
                    ByVal ExFaceValue As Decimal,  _
                    ByVal CostSC As Decimal,  _
                    ByVal CostFC As Decimal,  _
                    ByVal CummCost As Decimal,  _
                    ByVal SCGrossProceed As Decimal,  _
                    ByVal TranSCControl As Decimal,  _
                    ByVal AccSCControl As String,  _
                    ByVal SCNetProceed As Decimal,  _
                    ByVal AccSCNetProceed As String,  _
                    ByVal TranProceed As Decimal,  _
                    ByVal AccProceed As String,  _
                    ByVal TranBuyCapital As Decimal,  _
                    ByVal AccCapital As String,  _
                    ByVal TranIncome As Decimal,  _
                    ByVal AccTI As String,  _
                    ByVal TranGains As Decimal,  _
                    ByVal AccGain As String,  _
                    ByVal TranAmortAccre As Decimal,  _
                    ByVal AccAmortAccre As String,  _
                    ByVal TranPreAcq As Decimal,  _
                    ByVal AccPreAcq As String,  _
                    ByVal TranExpenses As Decimal,  _
                    ByVal AccExpenses As String,  _
                    ByVal TranFXGnL As Decimal,  _
                    ByVal AccFXGnL As String,  _
                    ByVal MarriedDeal As String,  _
                    ByVal BrokerageFee As Decimal,  _
                    ByVal ClearingFee As Decimal,  _
                    ByVal StampDuty As Decimal,  _
                    ByVal OtherFee As Decimal,  _
                    ByVal VAT As Decimal,  _
                    ByVal VATF As Decimal,  _
                    ByVal SalesTax As Decimal,  _
                    ByVal TransactionLevy As Decimal,  _
                    ByVal GSTRevCharge As Decimal,  _
                    ByVal CustodianFeeCC As Decimal,  _
                    ByVal CustodianFeeFC As Decimal,  _
                    ByVal CustodianCode As String,  _
                    ByVal CustDebitGL As String,  _
                    ByVal CustCreditGL As String,  _
                    ByVal CustSettleID As String,  _
                    ByVal CustCurrency As String,  _
                    ByVal SettFlag As Short,  _
                    ByVal ReversalFlag As Short,  _
                    ByVal TrialBalanceRef As String,  _
                    ByVal qMasterID As String,  _
                    ByVal qEvtDeclareID As String,  _
                    ByVal PurchaseDate As Date,  _
                    ByVal CapProcDate As Date,  _
                    ByVal ProcessDate As Date,  _
                    ByVal CrossTrade As Short,  _
                    ByVal ContraTrade As Short,  _
                    ByVal LCD As Date,  _
                    ByVal NCD As Date,  _
                    ByVal ParcelID As String,  _
                    ByVal SellParcelID As String,  _
                    ByVal CshRollOverFlag As Integer,  _
                    ByVal ShortSellStatus As Integer,  _
                    ByVal qInvType As String,  _
                    ByVal BCC As String,  _
                    ByVal CshTrnAccruedValuation As Integer,  _
                    ByVal ParcelAveFlag As String,  _
                    ByVal ZeroRatePriceOK As String,  _
                    ByVal ValMethod As String,  _
                    ByVal DealerKeyInDate As Date,  _
                    ByVal DealerKeyInBy As String,  _
                    ByVal KeyInDate As Date,  _
                    ByVal KeyInBy As String,  _
                    ByVal ValCode As String) As pvLorvoVexPositionTrnGetFWDTrnListRow
            ' NewRow gives a detached row that already has this table's schema and column
            ' defaults. Nothing is visible in Rows until the Add below.
            Dim rowpvLorvoVexPositionTrnGetFWDTrnListRow As pvLorvoVexPositionTrnGetFWDTrnListRow = CType(Me.NewRow,pvLorvoVexPositionTrnGetFWDTrnListRow)
            ' Values are matched to columns only by position. This order must stay identical to
            ' the table's column order. Moving, inserting or removing a column without changing
            ' this array shifts every later value into the wrong column. For example, the fee
            ' values from ClearingFee on would land one column off.
            Dim columnValuesArray() As Object = New Object() {qEventTrxID, qTrnCode, qProductType, Remarks, SettleID, SettleGroup, qVoucherID, MasterBuyID, qTranMethod, qFundCode, qCDSAcc, TradeDate, ValueDate, PayDate, MaturityDate, AccDate, RevDate, qAssetAccType, qCPCode, TranPrice, fTranRefPrice, WSPrice, WSYTM, WSProfit, WSSettledValue, SettCurrency, qBankAccNo, PaymentEntity, qStockCode, ContractNote, ExchgRateSF, TranYTM, SellYTM, AmortYTM, UnitFaceValue, CummFV, BaseMasterUnits, ExFaceValue, CostSC, CostFC, CummCost, SCGrossProceed, TranSCControl, AccSCControl, SCNetProceed, AccSCNetProceed, TranProceed, AccProceed, TranBuyCapital, AccCapital, TranIncome, AccTI, TranGains, AccGain, TranAmortAccre, AccAmortAccre, TranPreAcq, AccPreAcq, TranExpenses, AccExpenses, TranFXGnL, AccFXGnL, MarriedDeal, BrokerageFee, ClearingFee, StampDuty, OtherFee, VAT, VATF, SalesTax, TransactionLevy, GSTRevCharge, CustodianFeeCC, CustodianFeeFC, CustodianCode, CustDebitGL, CustCreditGL, CustSettleID, CustCurrency, SettFlag, ReversalFlag, TrialBalanceRef, qMasterID, qEvtDeclareID, PurchaseDate, CapProcDate, ProcessDate, CrossTrade, ContraTrade, LCD, NCD, ParcelID, SellParcelID, CshRollOverFlag, ShortSellStatus, qInvType, BCC, CshTrnAccruedValuation, ParcelAveFlag, ZeroRatePriceOK, ValMethod, DealerKeyInDate, DealerKeyInBy, KeyInDate, KeyInBy, ValCode}
            ' ItemArray converts each value to its column's type. A value that cannot be converted
            ' throws, and the row is then never added.
            rowpvLorvoVexPositionTrnGetFWDTrnListRow.ItemArray = columnValuesArray
            ' Adding after the values are set means RowChanging and RowChanged see a complete row.
            ' Constraints are checked here too. If qEventTrxID is the primary key, a duplicate or
            ' missing id makes Add throw, and no row is attached.
            Me.Rows.Add(rowpvLorvoVexPositionTrnGetFWDTrnListRow)
            ' The returned object is the same one now held in Rows, so setting its properties
            ' edits the table. Its RowState stays Added through such edits until AcceptChanges
            ' runs.
            Return rowpvLorvoVexPositionTrnGetFWDTrnListRow
        End Function
        
        ''' <summary>
        ''' Lookup is by primary key only. It expects the key to be the single column qEventTrxID,
        ''' and the passed array holds exactly that one value.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqEventTrxID(ByVal qEventTrxID As String) As pvLorvoVexPositionTrnGetFWDTrnListRow
            ' DataRowCollection.Find returns Nothing when no row has this key. It throws
            ' MissingPrimaryKeyException if the table has no primary key. Rows marked Deleted are
            ' still searched until AcceptChanges removes them.
            Return CType(Me.Rows.Find(New Object() {qEventTrxID}),pvLorvoVexPositionTrnGetFWDTrnListRow)
        End Function
        
        ''' <summary>
        ''' The copy gets the schema, constraints and extended properties but no rows. Use Copy when
        ''' the data is needed as well.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            ' MyBase.Clone builds the new table through CreateInstance below, which is why this
            ' cast to the typed table succeeds.
            Dim cln As pvLorvoVexPositionTrnGetFWDTrnListDataTable = CType(MyBase.Clone,pvLorvoVexPositionTrnGetFWDTrnListDataTable)
            ' The column fields are private to each instance. InitVars runs on the copy before it
            ' is returned so its ...Column properties serve the copy's own columns.
            cln.InitVars
            ' The returned copy has no rows. Adding rows to it leaves this table's Count and Rows
            ' unchanged.
            Return cln
        End Function
        
        ''' <summary>
        ''' DataTable.Clone and Copy create their result through this method. If it returned a plain
        ''' DataTable, the cast in Clone would fail and copies would lose the typed row and column
        ''' members.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            ' Each call returns a new, empty typed table. The base Clone or Copy then adds the
            ' columns to it, and Copy also adds the rows.
            Return New pvLorvoVexPositionTrnGetFWDTrnListDataTable()
        End Function
        
    End Class
    
End Class
End Namespace
