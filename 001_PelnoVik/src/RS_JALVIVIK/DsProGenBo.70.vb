' Gives typed access to one table of the DsProGenBo dataset. Read-only properties hand back the
' table's DataColumn objects so callers can address columns without name strings, and the indexer
' and Count expose the Rows collection as pLorvoVexSettTranRow. Two AddpLorvoVexSettTranRow
' overloads insert rows: one takes a row already built with NewRow, the other assembles a row from
' one value per column. FindByqSettleID looks a row up through the primary-key index of Rows, so
' it depends on a key being set on the table. Clone and CreateInstance let DataTable's copy
' machinery produce a new instance of this same typed table, and Clone then runs InitVars on it.
Imports System
Imports System.Data


Namespace RS_JALVIVIK
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class pLorvoVexSettTranDataTable
            Inherits TypedTableBase(Of pLorvoVexSettTranRow)
            
            ''' <summary>
            ''' The column properties that start here each return a DataColumn field held on this
            ''' table instance, with no lookup by name, so they are cheap to call inside loops. A
            ''' caller can pass the result to row indexers or read its ColumnName to build Select or
            ''' Compute expressions. The add overload below takes this column's value as a String,
            ''' placed right after its Decimal partner SCNetProceed.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccSCNetProceedColumn() As DataColumn
                Get
                    Return Me.columnAccSCNetProceed
                End Get
            End Property
            
            ''' <summary>
            ''' Amount columns come in pairs with the following Acc-prefixed column. In the add
            ''' overload the Tran or SC value is a Decimal and its Acc partner is a String, and the
            ''' two sit next to each other in the value array, so reordering either one breaks the
            ''' positional mapping.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranProceedColumn() As DataColumn
                Get
                    Return Me.columnTranProceed
                End Get
            End Property
            
            ''' <summary>
            ''' AccProceed is the String partner of TranProceed, and the add overload places it
            ''' directly after TranProceed in the value array.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccProceedColumn() As DataColumn
                Get
                    Return Me.columnAccProceed
                End Get
            End Property
            
            ''' <summary>
            ''' TranBuyCapital is the Decimal half of the pair it forms with AccCapital. The stems
            ''' differ, but the value array still places the two side by side.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranBuyCapitalColumn() As DataColumn
                Get
                    Return Me.columnTranBuyCapital
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccCapitalColumn() As DataColumn
                Get
                    Return Me.columnAccCapital
                End Get
            End Property
            
            ''' <summary>
            ''' TranIncome pairs with AccTI, another case where the partner's name does not repeat
            ''' the stem. The pairing is fixed only by their adjacent positions in the add
            ''' overload's value array.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranIncomeColumn() As DataColumn
                Get
                    Return Me.columnTranIncome
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccTIColumn() As DataColumn
                Get
                    Return Me.columnAccTI
                End Get
            End Property
            
            ''' <summary>
            ''' TranGains and AccGain follow the same Decimal-then-String pattern as the pairs
            ''' above.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranGainsColumn() As DataColumn
                Get
                    Return Me.columnTranGains
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccGainColumn() As DataColumn
                Get
                    Return Me.columnAccGain
                End Get
            End Property
            
            ''' <summary>
            ''' TranAmortAccre and AccAmortAccre form another Decimal-then-String pair and are
            ''' adjacent in the value array.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranAmortAccreColumn() As DataColumn
                Get
                    Return Me.columnTranAmortAccre
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccAmortAccreColumn() As DataColumn
                Get
                    Return Me.columnAccAmortAccre
                End Get
            End Property
            
            ''' <summary>
            ''' TranPreAcq and AccPreAcq continue the paired layout, with a Decimal amount followed
            ''' by its String partner.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranPreAcqColumn() As DataColumn
                Get
                    Return Me.columnTranPreAcq
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccPreAcqColumn() As DataColumn
                Get
                    Return Me.columnAccPreAcq
                End Get
            End Property
            
            ''' <summary>
            ''' TranExpenses and AccExpenses are likewise a Decimal followed by a String.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranExpensesColumn() As DataColumn
                Get
                    Return Me.columnTranExpenses
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccExpensesColumn() As DataColumn
                Get
                    Return Me.columnAccExpenses
                End Get
            End Property
            
            ''' <summary>
            ''' TranFXGnL and AccFXGnL close the run of paired columns. The column after them,
            ''' MarriedDeal, is taken by the add overload as a String rather than as a numeric flag.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranFXGnLColumn() As DataColumn
                Get
                    Return Me.columnTranFXGnL
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccFXGnLColumn() As DataColumn
                Get
                    Return Me.columnAccFXGnL
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MarriedDealColumn() As DataColumn
                Get
                    Return Me.columnMarriedDeal
                End Get
            End Property
            
            ''' <summary>
            ''' BrokerageFee through CustodianFeeFC are all taken as Decimal by the add overload.
            ''' Because Decimal is a value type, a caller who passes Nothing for any of them stores
            ''' 0 rather than leaving the field null.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BrokerageFeeColumn() As DataColumn
                Get
                    Return Me.columnBrokerageFee
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ClearingFeeColumn() As DataColumn
                Get
                    Return Me.columnClearingFee
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StampDutyColumn() As DataColumn
                Get
                    Return Me.columnStampDuty
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OtherFeeColumn() As DataColumn
                Get
                    Return Me.columnOtherFee
                End Get
            End Property
            
            ''' <summary>
            ''' VAT is also a Decimal argument, so the same rule holds: Nothing becomes 0, not
            ''' DBNull.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property VATColumn() As DataColumn
                Get
                    Return Me.columnVAT
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GSTRevChargeColumn() As DataColumn
                Get
                    Return Me.columnGSTRevCharge
                End Get
            End Property
            
            ''' <summary>
            ''' CustodianFeeCC and CustodianFeeFC are two separate Decimal amounts. CustodianCode, a
            ''' String, follows them in the value array.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CustodianFeeCCColumn() As DataColumn
                Get
                    Return Me.columnCustodianFeeCC
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CustodianFeeFCColumn() As DataColumn
                Get
                    Return Me.columnCustodianFeeFC
                End Get
            End Property
            
            ''' <summary>
            ''' CustodianCode and the Cust columns after it are taken as String. Passing Nothing for
            ''' a String argument puts a null into the value array, and DataRow.ItemArray treats a
            ''' null entry as a request for the column's default value.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CustodianCodeColumn() As DataColumn
                Get
                    Return Me.columnCustodianCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CustDebitGLColumn() As DataColumn
                Get
                    Return Me.columnCustDebitGL
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CustCreditGLColumn() As DataColumn
                Get
                    Return Me.columnCustCreditGL
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CustSettleIDColumn() As DataColumn
                Get
                    Return Me.columnCustSettleID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CustCurrencyColumn() As DataColumn
                Get
                    Return Me.columnCustCurrency
                End Get
            End Property
            
            ''' <summary>
            ''' SettFlag is taken as Short by the add overload, so a flag stored here is numeric
            ''' rather than Boolean; compare it as a number when reading it back.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SettFlagColumn() As DataColumn
                Get
                    Return Me.columnSettFlag
                End Get
            End Property
            
            ''' <summary>
            ''' qMasterID and qEvtDeclareID are both String arguments and sit between SettFlag and
            ''' PurchaseDate in the value array.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qMasterIDColumn() As DataColumn
                Get
                    Return Me.columnqMasterID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qEvtDeclareIDColumn() As DataColumn
                Get
                    Return Me.columnqEvtDeclareID
                End Get
            End Property
            
            ''' <summary>
            ''' PurchaseDate, CapProcDate and ProcessDate are taken as Date. A Date argument of
            ''' Nothing becomes Date.MinValue, which is then stored as a real value and not as
            ''' DBNull.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PurchaseDateColumn() As DataColumn
                Get
                    Return Me.columnPurchaseDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CapProcDateColumn() As DataColumn
                Get
                    Return Me.columnCapProcDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ProcessDateColumn() As DataColumn
                Get
                    Return Me.columnProcessDate
                End Get
            End Property
            
            ''' <summary>
            ''' CrossTrade and ContraTrade are Short arguments, like SettFlag.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CrossTradeColumn() As DataColumn
                Get
                    Return Me.columnCrossTrade
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ContraTradeColumn() As DataColumn
                Get
                    Return Me.columnContraTrade
                End Get
            End Property
            
            ''' <summary>
            ''' LCD and NCD are Date arguments, so the same Date.MinValue rule applies when a caller
            ''' passes Nothing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LCDColumn() As DataColumn
                Get
                    Return Me.columnLCD
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NCDColumn() As DataColumn
                Get
                    Return Me.columnNCD
                End Get
            End Property
            
            ''' <summary>
            ''' ParcelID is a String argument and comes right after NCD in the value array.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ParcelIDColumn() As DataColumn
                Get
                    Return Me.columnParcelID
                End Get
            End Property
            
            ''' <summary>
            ''' CshRollOverFlag and ShortSellStatus are Integer in the add overload, wider than the
            ''' Short used for SettFlag, CrossTrade and ContraTrade. Keep that in mind when copying
            ''' values between these columns.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CshRollOverFlagColumn() As DataColumn
                Get
                    Return Me.columnCshRollOverFlag
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ShortSellStatusColumn() As DataColumn
                Get
                    Return Me.columnShortSellStatus
                End Get
            End Property
            
            ''' <summary>
            ''' DealerKeyInDate and DealerKeyInBy are the last two entries in the value array, so a
            ''' column added to the schema after them needs its value appended after DealerKeyInBy.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DealerKeyInDateColumn() As DataColumn
                Get
                    Return Me.columnDealerKeyInDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DealerKeyInByColumn() As DataColumn
                Get
                    Return Me.columnDealerKeyInBy
                End Get
            End Property
            
            ''' <summary>
            ''' Rows.Count counts every row in the collection, including rows whose RowState is
            ''' Deleted, because those stay in Rows until AcceptChanges. With three rows of which
            ''' one was deleted, Count is still 3. Browsable(false) keeps this property out of
            ''' designer property grids.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Indexes by position in Rows, from 0 to Count minus 1, so an index of 3 on a
            ''' three-row table throws IndexOutOfRangeException. The CType assumes every row in Rows
            ''' is a pLorvoVexSettTranRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pLorvoVexSettTranRow
                Get
                    Return CType(Me.Rows(index),pLorvoVexSettTranRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Adds a row the caller built with NewRow and filled field by field, which is the way
            ''' to leave columns as DBNull when the long overload cannot express that. Rows.Add
            ''' rejects a row that belongs to another table or is already in this one. It also
            ''' checks constraints such as the primary key at this point and throws on a duplicate.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpLorvoVexSettTranRow(ByVal row As pLorvoVexSettTranRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds and adds a row from one argument per column in a single call. Every parameter
            ''' is required, and the value-typed ones cannot carry DBNull, so a caller with missing
            ''' dates or amounts should use the other overload instead.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
                ' NewRow creates a detached row that carries the table's schema and column
                ' defaults. Casting it to the typed row lets the result be returned with its typed
                ' properties.
                Dim rowpLorvoVexSettTranRow As pLorvoVexSettTranRow = CType(Me.NewRow,pLorvoVexSettTranRow)
                ' Values are listed in parameter order and matched to columns purely by position,
                ' so the order of this array must match the order of the table's Columns. For
                ' example, the first entry, qSettleID, lands in column 0 and DealerKeyInBy lands
                ' in the last column. Adding a column to the schema without inserting its value at
                ' the same position here shifts every later value into the wrong column or fails
                ' type conversion.
                Dim columnValuesArray() As Object = New Object() {qSettleID, qSubSettleID, SettleDate, AccDate, RevDate, qEventTrxID, Remarks, qFundCode, qCurrencyCode, qCPCode, qPaymentModeID, SettleBankAcc, BankedAmt, BankGL, SettleAmt, SettleGL, FXGainsAmt, FXGainsGL, FCSettAmt, FCSettGL, FCSettCostAmt, FCSettCostGL, PaymentRef, VoucherNo, TrialBalanceRef, ReversalFlag, RoundAdj, KeyInDate, KeyInBy, qTrnCode, qProductType, SettleID, SettleGroup, qVoucherID, MasterBuyID, qTranMethod, qCDSAcc, TradeDate, ValueDate, PayDate, MaturityDate, qAssetAccType, TranPrice, fTranRefPrice, WSPrice, WSYTM, WSProfit, WSSettledValue, SettCurrency, qBankAccNo, PaymentEntity, qStockCode, ContractNote, ExchgRateSF, TranYTM, UnitFaceValue, CummFV, CostSC, CostFC, CummCost, SCGrossProceed, TranSCControl, AccSCControl, SCNetProceed, AccSCNetProceed, TranProceed, AccProceed, TranBuyCapital, AccCapital, TranIncome, AccTI, TranGains, AccGain, TranAmortAccre, AccAmortAccre, TranPreAcq, AccPreAcq, TranExpenses, AccExpenses, TranFXGnL, AccFXGnL, MarriedDeal, BrokerageFee, ClearingFee, StampDuty, OtherFee, VAT, GSTRevCharge, CustodianFeeCC, CustodianFeeFC, CustodianCode, CustDebitGL, CustCreditGL, CustSettleID, CustCurrency, SettFlag, qMasterID, qEvtDeclareID, PurchaseDate, CapProcDate, ProcessDate, CrossTrade, ContraTrade, LCD, NCD, ParcelID, CshRollOverFlag, ShortSellStatus, DealerKeyInDate, DealerKeyInBy}
                ' Assigning ItemArray converts each value to its column's type, and it raises
                ' ArgumentException if the array holds more entries than the table has columns.
                ' Setting all values at once, before the add, means validation sees a complete
                ' row.
                rowpLorvoVexSettTranRow.ItemArray = columnValuesArray
                ' The row moves from Detached to Added only here. If the add throws, for instance
                ' on a duplicate key, the row stays detached, nothing is returned and the table is
                ' unchanged.
                Me.Rows.Add(rowpLorvoVexSettTranRow)
                Return rowpLorvoVexSettTranRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqSettleID(ByVal qSettleID As String) As pLorvoVexSettTranRow
                ' Find uses the table's primary key, and the value is wrapped in a one-element
                ' array so it fits a single-column key; with no primary key set, Find throws
                ' MissingPrimaryKeyException. For FindByqSettleID("S1") the lookup is
                ' Find({"S1"}), which returns the matching row, or Nothing when none matches, so
                ' callers must check for Nothing.
                Return CType(Me.Rows.Find(New Object() {qSettleID}),pLorvoVexSettTranRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone copies structure only, with no rows, and obtains the new object
                ' through CreateInstance below, which is why the result can be cast to this typed
                ' table.
                Dim cln As pLorvoVexSettTranDataTable = CType(MyBase.Clone,pLorvoVexSettTranDataTable)
                ' InitVars is run on the copy because the base DataTable copy fills only the
                ' Columns collection. It has no knowledge of the fields declared in this derived
                ' class, which the column properties above read.
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' Returns a fresh, empty instance of this typed class. DataTable calls this when
                ' it needs a new table of the same type, as Clone does, so overriding it keeps
                ' copies typed instead of plain DataTable.
                Return New pLorvoVexSettTranDataTable()
            End Function
            
        End Class
        
    End Class
    
End Namespace
