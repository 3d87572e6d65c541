Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_SysaVel
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class pLorvoVexSettTranDataTable
            Inherits TypedTableBase(Of pLorvoVexSettTranRow)
            
            ''' <summary>
            ''' The getter returns the column object kept in a private field, so reading it does no
            ''' lookup by name. That object belongs to this table alone: using it to index a row of
            ''' another table, such as one made by Clone, throws ArgumentException. The full
            ''' AddpLorvoVexSettTranRow overload fills this column from array position 64 with a
            ''' String.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccSCNetProceedColumn() As DataColumn
                Get
                    Return Me.columnAccSCNetProceed
                End Get
            End Property
            
            ''' <summary>
            ''' Filled from array position 65 with a Decimal. A Decimal argument cannot be Nothing,
            ''' so passing Nothing stores 0. A row built by the full overload therefore always holds
            ''' a number here, and a DBNull test on this column will not pick it out.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranProceedColumn() As DataColumn
                Get
                    Return Me.columnTranProceed
                End Get
            End Property
            
            ''' <summary>
            ''' From array position 61 through 80 the values alternate between a Decimal and a
            ''' String, for example TranProceed at 65 and this column at 66. With Option Strict Off,
            ''' swapping the two arguments of a pair still compiles. A Decimal quietly turns into
            ''' its text, and text that is not a number throws InvalidCastException at the call,
            ''' before any row exists.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccProceedColumn() As DataColumn
                Get
                    Return Me.columnAccProceed
                End Get
            End Property
            
            ''' <summary>
            ''' Filled from array position 67 with a Decimal. A value is read through
            ''' row(table.TranBuyCapitalColumn). When the column holds DBNull, as on a row from
            ''' NewRow left at a DBNull default, converting that result to Decimal throws
            ''' InvalidCastException, so test row.IsNull with this column first.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranBuyCapitalColumn() As DataColumn
                Get
                    Return Me.columnTranBuyCapital
                End Get
            End Property
            
            ''' <summary>
            ''' Filled from array position 68 with a String. String parameters are the only ones in
            ''' the full overload that can carry Nothing, because every other parameter is a value
            ''' type. ItemArray skips a null entry, so the column keeps its default, which is DBNull
            ''' unless the column defines a DefaultValue.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccCapitalColumn() As DataColumn
                Get
                    Return Me.columnAccCapital
                End Get
            End Property
            
            ''' <summary>
            ''' Filled from array position 69 with a Decimal. The returned column can be fetched
            ''' once before a loop over Rows and reused for every row, instead of indexing each row
            ''' by the column name string.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranIncomeColumn() As DataColumn
                Get
                    Return Me.columnTranIncome
                End Get
            End Property
            
            ''' <summary>
            ''' Filled from array position 70 with a String, paired with TranIncome at 69 in the
            ''' alternating Decimal and String run.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccTIColumn() As DataColumn
                Get
                    Return Me.columnAccTI
                End Get
            End Property
            
            ''' <summary>
            ''' Filled from array position 71 with a Decimal. Compute("Sum(...)", filter) on this
            ''' table skips rows holding DBNull in this column rather than counting them as 0. Rows
            ''' added by the full overload always count, because they always hold a number.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranGainsColumn() As DataColumn
                Get
                    Return Me.columnTranGains
                End Get
            End Property
            
            ''' <summary>
            ''' Filled from array position 72 with a String, and it follows TranGains at 71.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccGainColumn() As DataColumn
                Get
                    Return Me.columnAccGain
                End Get
            End Property
            
            ''' <summary>
            ''' Filled from array position 73 with a Decimal, and it precedes AccAmortAccre at 74.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranAmortAccreColumn() As DataColumn
                Get
                    Return Me.columnTranAmortAccre
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccAmortAccreColumn() As DataColumn
                Get
                    Return Me.columnAccAmortAccre
                End Get
            End Property
            
            ''' <summary>
            ''' Filled from array position 75 with a Decimal, followed by its String partner
            ''' AccPreAcq at 76.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranPreAcqColumn() As DataColumn
                Get
                    Return Me.columnTranPreAcq
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccPreAcqColumn() As DataColumn
                Get
                    Return Me.columnAccPreAcq
                End Get
            End Property
            
            ''' <summary>
            ''' Filled from array position 77 with a Decimal, followed by AccExpenses at 78.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranExpensesColumn() As DataColumn
                Get
                    Return Me.columnTranExpenses
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccExpensesColumn() As DataColumn
                Get
                    Return Me.columnAccExpenses
                End Get
            End Property
            
            ''' <summary>
            ''' Filled from array position 79 with a Decimal. This is the last Decimal of the
            ''' alternating run.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranFXGnLColumn() As DataColumn
                Get
                    Return Me.columnTranFXGnL
                End Get
            End Property
            
            ''' <summary>
            ''' Array position 80 closes the alternating run. MarriedDeal at 81 is another String,
            ''' so from here on the Decimal-then-String rhythm no longer guides argument order.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccFXGnLColumn() As DataColumn
                Get
                    Return Me.columnAccFXGnL
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MarriedDealColumn() As DataColumn
                Get
                    Return Me.columnMarriedDeal
                End Get
            End Property
            
            ''' <summary>
            ''' Array positions 82 to 89 hold eight Decimals in a row, BrokerageFee through
            ''' CustodianFeeFC. An argument placed one slot early or late in this run still compiles
            ''' and converts without error, so a fee lands in its neighbour's column and nothing
            ''' reports it.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BrokerageFeeColumn() As DataColumn
                Get
                    Return Me.columnBrokerageFee
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ClearingFeeColumn() As DataColumn
                Get
                    Return Me.columnClearingFee
                End Get
            End Property
            
            ''' <summary>
            ''' Filled from array position 84 with a Decimal, in the middle of the eight-Decimal fee
            ''' run.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StampDutyColumn() As DataColumn
                Get
                    Return Me.columnStampDuty
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OtherFeeColumn() As DataColumn
                Get
                    Return Me.columnOtherFee
                End Get
            End Property
            
            ''' <summary>
            ''' Filled from array position 86 with a Decimal. Passing Nothing stores 0 here like
            ''' every other Decimal parameter.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property VATColumn() As DataColumn
                Get
                    Return Me.columnVAT
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GSTRevChargeColumn() As DataColumn
                Get
                    Return Me.columnGSTRevCharge
                End Get
            End Property
            
            ''' <summary>
            ''' Filled from array positions 88 and 89, along with CustodianFeeFC, both Decimals.
            ''' Swapping the two arguments raises no error because their types match.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CustodianFeeCCColumn() As DataColumn
                Get
                    Return Me.columnCustodianFeeCC
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CustodianFeeFCColumn() As DataColumn
                Get
                    Return Me.columnCustodianFeeFC
                End Get
            End Property
            
            ''' <summary>
            ''' Array positions 90 to 94 hold five Strings in a row, CustodianCode through
            ''' CustCurrency. They are open to the same silent shift as the fee run, and any of them
            ''' left as Nothing keeps the column default.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CustodianCodeColumn() As DataColumn
                Get
                    Return Me.columnCustodianCode
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CustDebitGLColumn() As DataColumn
                Get
                    Return Me.columnCustDebitGL
                End Get
            End Property
            
            ''' <summary>
            ''' Filled from array position 92 with a String, between CustDebitGL at 91 and
            ''' CustSettleID at 93.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CustCreditGLColumn() As DataColumn
                Get
                    Return Me.columnCustCreditGL
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CustSettleIDColumn() As DataColumn
                Get
                    Return Me.columnCustSettleID
                End Get
            End Property
            
            ''' <summary>
            ''' Filled from array position 94 with a String, the last of the five-String run before
            ''' SettFlag.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CustCurrencyColumn() As DataColumn
                Get
                    Return Me.columnCustCurrency
                End Get
            End Property
            
            ''' <summary>
            ''' Filled from array position 95 with a Short. With Option Strict Off, an Integer
            ''' argument outside -32768 to 32767, such as 40000, throws OverflowException at the
            ''' call. A value in range narrows without notice.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SettFlagColumn() As DataColumn
                Get
                    Return Me.columnSettFlag
                End Get
            End Property
            
            ''' <summary>
            ''' Filled from array positions 96 and 97, along with qEvtDeclareID, both Strings, so
            ''' either can be left as Nothing to keep its column default.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qMasterIDColumn() As DataColumn
                Get
                    Return Me.columnqMasterID
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qEvtDeclareIDColumn() As DataColumn
                Get
                    Return Me.columnqEvtDeclareID
                End Get
            End Property
            
            ''' <summary>
            ''' Array positions 98 to 100 hold three Dates. A caller with no date who passes Nothing
            ''' stores Date.MinValue, so a Select filter such as PurchaseDate IS NULL misses those
            ''' rows. They match Date.MinValue instead.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PurchaseDateColumn() As DataColumn
                Get
                    Return Me.columnPurchaseDate
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CapProcDateColumn() As DataColumn
                Get
                    Return Me.columnCapProcDate
                End Get
            End Property
            
            ''' <summary>
            ''' Filled from array position 100 with a Date, the last of the three-Date run that
            ''' starts with PurchaseDate.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ProcessDateColumn() As DataColumn
                Get
                    Return Me.columnProcessDate
                End Get
            End Property
            
            ''' <summary>
            ''' Filled from array position 101 with a Short, and ContraTrade at 102 is also a Short.
            ''' Both follow the same overflow rule as SettFlag.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CrossTradeColumn() As DataColumn
                Get
                    Return Me.columnCrossTrade
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ContraTradeColumn() As DataColumn
                Get
                    Return Me.columnContraTrade
                End Get
            End Property
            
            ''' <summary>
            ''' Filled from array position 103 with a Date, and NCD at 104 is also a Date. Swapping
            ''' these two arguments compiles and runs without error.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LCDColumn() As DataColumn
                Get
                    Return Me.columnLCD
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NCDColumn() As DataColumn
                Get
                    Return Me.columnNCD
                End Get
            End Property
            
            ''' <summary>
            ''' Filled from array position 105 with a String, the only String between the Date pair
            ''' before it and the Integer pair after it.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ParcelIDColumn() As DataColumn
                Get
                    Return Me.columnParcelID
                End Get
            End Property
            
            ''' <summary>
            ''' Filled from array position 106 with an Integer, not a Short like SettFlag,
            ''' CrossTrade and ContraTrade. A value such as 40000 passes the call without overflow,
            ''' though the column's own type still decides whether ItemArray accepts it.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CshRollOverFlagColumn() As DataColumn
                Get
                    Return Me.columnCshRollOverFlag
                End Get
            End Property
            
            ''' <summary>
            ''' Filled from array position 107 with an Integer, next to CshRollOverFlag with the
            ''' same type, so the two can be swapped without any error.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ShortSellStatusColumn() As DataColumn
                Get
                    Return Me.columnShortSellStatus
                End Get
            End Property
            
            ''' <summary>
            ''' Filled from array position 108 with a Date. Passing Nothing stores Date.MinValue
            ''' rather than leaving the column empty.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DealerKeyInDateColumn() As DataColumn
                Get
                    Return Me.columnDealerKeyInDate
                End Get
            End Property
            
            ''' <summary>
            ''' Array position 109 is the last entry. ItemArray accepts an array shorter than the
            ''' column list, so a column added to the table after this one gets no value from the
            ''' full overload and keeps its default, with no error.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DealerKeyInByColumn() As DataColumn
                Get
                    Return Me.columnDealerKeyInBy
                End Get
            End Property
            
            ''' <summary>
            ''' Browsable(false) keeps this member out of designer property grids. Valid indexes for
            ''' Item run from 0 to one less than this value.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Rows.Count also counts rows marked Deleted until AcceptChanges removes them.
                    ' After deleting 2 of 10 rows, this still returns 10.
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Because this is the default property, table(i) works without naming Item. When
            ''' looping from 0 to Count - 1, check each row's RowState for Deleted before reading
            ''' its fields.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pLorvoVexSettTranRow
                Get
                    ' An index outside 0 to Count - 1 throws IndexOutOfRangeException. A row
                    ' marked Deleted is still returned here, but reading its current values throws
                    ' DeletedRowInaccessibleException.
                    Return CType(Me.Rows(index),pLorvoVexSettTranRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The row arrives in these events as pLorvoVexSettTranRow, so handlers need no cast.
            ''' </summary>
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexSettTranRowChanging As pLorvoVexSettTranRowChangeEventHandler
            
            ''' <summary>
            ''' All four row events share the pLorvoVexSettTranRowChangeEventHandler type, so one
            ''' method with that signature can be attached to each of them through AddHandler or
            ''' Handles.
            ''' </summary>
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexSettTranRowChanged As pLorvoVexSettTranRowChangeEventHandler
            
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexSettTranRowDeleting As pLorvoVexSettTranRowChangeEventHandler
            
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pLorvoVexSettTranRowDeleted As pLorvoVexSettTranRowChangeEventHandler
            
            ''' <summary>
            ''' Pairs with NewRow: create the row, set only the columns needed, then pass it here,
            ''' so unset columns keep their defaults instead of the 0 or Date.MinValue the full
            ''' overload stores. If Add throws on a constraint, the row stays detached and can be
            ''' corrected and passed again.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpLorvoVexSettTranRow(ByVal row As pLorvoVexSettTranRow)
                ' The row must come from this table's NewRow and must not already be in a table,
                ' otherwise Add throws. Adding it raises the row-changed events with the action
                ' Add.
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' This overload requires a value for every column and adds the row right away. Use
            ''' NewRow with the single-row overload when some columns should stay DBNull or keep
            ''' their defaults.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpLorvoVexSettTranRow( _
                        ByVal qSettleID As String,  _
                        ByVal qSubSettleID As String,  _
                        ByVal SettleDate As Date,  _
                        ByVal AccDate As Date,  _
                        ByVal RevDate As Date,  _
                        ByVal qEventTrxID As String,  _
                        ByVal Remarks As String,  _
                        ByVal qFundCode As String,  _
                        ByVal qCurrencyCode As String,  _
                        ByVal qCPCode As String,  _
                        ByVal qPaymentModeID As String,  _
                        ByVal SettleBankAcc As String,  _
                        ByVal BankedAmt As Decimal,  _
                        ByVal BankGL As String,  _
                        ByVal SettleAmt As Decimal,  _
                        ByVal SettleGL As String,  _
                        ByVal FXGainsAmt As Decimal,  _
                        ByVal FXGainsGL As String,  _
                        ByVal FCSettAmt As Decimal,  _
                        ByVal FCSettGL As String,  _
                        ByVal FCSettCostAmt As Decimal,  _
                        ByVal FCSettCostGL As String,  _
                        ByVal PaymentRef As String,  _
                        ByVal VoucherNo As String,  _
                        ByVal TrialBalanceRef As String,  _
                        ByVal ReversalFlag As Short,  _
                        ByVal RoundAdj As Decimal,  _
                        ByVal KeyInDate As Date,  _
                        ByVal KeyInBy As String,  _
                        ByVal qTrnCode As String,  _
                        ByVal qProductType As String,  _
                        ByVal SettleID As String,  _
                        ByVal SettleGroup As String,  _
                        ByVal qVoucherID As String,  _
                        ByVal MasterBuyID As String,  _
                        ByVal qTranMethod As Short,  _
                        ByVal qCDSAcc As String,  _
                        ByVal TradeDate As Date,  _
                        ByVal ValueDate As Date,  _
                        ByVal PayDate As Date,  _
                        ByVal MaturityDate As Date,  _
                        ByVal qAssetAccType As String,  _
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
                        ByVal UnitFaceValue As Decimal,  _
                        ByVal CummFV As Decimal,  _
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
                        ByVal GSTRevCharge As Decimal,  _
                        ByVal CustodianFeeCC As Decimal,  _
                        ByVal CustodianFeeFC As Decimal,  _
                        ByVal CustodianCode As String,  _
                        ByVal CustDebitGL As String,  _
                        ByVal CustCreditGL As String,  _
                        ByVal CustSettleID As String,  _
                        ByVal CustCurrency As String,  _
                        ByVal SettFlag As Short,  _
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
                        ByVal CshRollOverFlag As Integer,  _
                        ByVal ShortSellStatus As Integer,  _
                        ByVal DealerKeyInDate As Date,  _
                        ByVal DealerKeyInBy As String) As pLorvoVexSettTranRow
                ' The cast holds only while NewRow builds pLorvoVexSettTranRow instances. The row is
                ' detached and belongs to this table, so it cannot be added to another table.
                Dim rowpLorvoVexSettTranRow As pLorvoVexSettTranRow = CType(Me.NewRow,pLorvoVexSettTranRow)
                ' Values are placed by position, not by name. The array holds 110 values, so
                ' qSettleID lands in column ordinal 0 and DealerKeyInBy in ordinal 109. Adding,
                ' removing or reordering a parameter without the same change to the table's
                ' columns shifts every later value into the wrong column. Because Date and Decimal
                ' parameters are value types, passing Nothing gives Date.MinValue or 0, never
                ' DBNull. To leave such a column empty, build the row with NewRow and use the
                ' other overload.
                Dim columnValuesArray() As Object = New Object() {qSettleID, qSubSettleID, SettleDate, AccDate, RevDate, qEventTrxID, Remarks, qFundCode, qCurrencyCode, qCPCode, qPaymentModeID, SettleBankAcc, BankedAmt, BankGL, SettleAmt, SettleGL, FXGainsAmt, FXGainsGL, FCSettAmt, FCSettGL, FCSettCostAmt, FCSettCostGL, PaymentRef, VoucherNo, TrialBalanceRef, ReversalFlag, RoundAdj, KeyInDate, KeyInBy, qTrnCode, qProductType, SettleID, SettleGroup, qVoucherID, MasterBuyID, qTranMethod, qCDSAcc, TradeDate, ValueDate, PayDate, MaturityDate, qAssetAccType, TranPrice, fTranRefPrice, WSPrice, WSYTM, WSProfit, WSSettledValue, SettCurrency, qBankAccNo, PaymentEntity, qStockCode, ContractNote, ExchgRateSF, TranYTM, UnitFaceValue, CummFV, CostSC, CostFC, CummCost, SCGrossProceed, TranSCControl, AccSCControl, SCNetProceed, AccSCNetProceed, TranProceed, AccProceed, TranBuyCapital, AccCapital, TranIncome, AccTI, TranGains, AccGain, TranAmortAccre, AccAmortAccre, TranPreAcq, AccPreAcq, TranExpenses, AccExpenses, TranFXGnL, AccFXGnL, MarriedDeal, BrokerageFee, ClearingFee, StampDuty, OtherFee, VAT, GSTRevCharge, CustodianFeeCC, CustodianFeeFC, CustodianCode, CustDebitGL, CustCreditGL, CustSettleID, CustCurrency, SettFlag, qMasterID, qEvtDeclareID, PurchaseDate, CapProcDate, ProcessDate, CrossTrade, ContraTrade, LCD, NCD, ParcelID, CshRollOverFlag, ShortSellStatus, DealerKeyInDate, DealerKeyInBy}
                ' Each value is converted to its column's data type here. A value that cannot be
                ' converted throws, and the row is never added. An array with more entries than
                ' the table has columns also throws.
                rowpLorvoVexSettTranRow.ItemArray = columnValuesArray
                ' Constraints are checked only at this point, not while the row is being filled. A
                ' second row with a qSettleID already in the table fails on the key here, and the
                ' row stays detached.
                Me.Rows.Add(rowpLorvoVexSettTranRow)
                ' The returned row is attached to the table with RowState Added until
                ' AcceptChanges runs. Later assignments through this reference change the stored
                ' row itself.
                Return rowpLorvoVexSettTranRow
            End Function
            
            ''' <summary>
            ''' Pass the settlement key exactly as stored. The key array is built from this one
            ''' value only.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqSettleID(ByVal qSettleID As String) As pLorvoVexSettTranRow
                ' Find looks up rows by the table's primary key. The one-element key array only
                ' works while that key is the single column qSettleID. A key of a different length
                ' throws ArgumentException, and a table with no primary key throws
                ' MissingPrimaryKeyException. When no row matches, the result is Nothing, so
                ' callers must check for it before use.
                Return CType(Me.Rows.Find(New Object() {qSettleID}),pLorvoVexSettTranRow)
            End Function
            
            ''' <summary>
            ''' The returned table has the same schema and typed columns as this one but holds no
            ''' rows. Use Copy to take the data as well.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' MyBase.Clone builds the new table through CreateInstance below, which is why
                ' this cast to the typed table succeeds. Rows are not copied, so the clone starts
                ' empty.
                Dim cln As pLorvoVexSettTranDataTable = CType(MyBase.Clone,pLorvoVexSettTranDataTable)
                ' The base clone copies the schema but not this class's private column fields.
                ' InitVars runs on the clone so that its typed column properties refer to the
                ' clone's own columns, not to this table's.
                cln.InitVars
                ' The return type stays DataTable to match the override, so callers cast the
                ' result back to pLorvoVexSettTranDataTable. That cast succeeds because the clone
                ' came from CreateInstance.
                Return cln
            End Function
            
            ''' <summary>
            ''' Calls the parameterless constructor and passes nothing from this table. Whatever the
            ''' new table holds beyond a freshly built instance therefore comes from the base Clone
            ''' or Copy that called this method.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' Both Clone and Copy in DataTable build their new table through this method.
                ' Returning a plain DataTable here would make the cast in Clone throw
                ' InvalidCastException.
                Return New pLorvoVexSettTranDataTable()
            End Function
            
        End Class
        
    End Class
    
End Namespace
