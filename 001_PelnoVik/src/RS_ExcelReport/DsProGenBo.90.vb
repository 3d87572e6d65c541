Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Diagnostics
Imports System.ServiceModel
Imports System.Xml.Serialization


Namespace RS_ExcelReport
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class LorvoVexPositionTrnDataTable
            Inherits Global.System.Data.TypedTableBase(Of LorvoVexPositionTrnRow)
            
            ''' <summary>
            ''' The column properties below return fields that only InitVars assigns. Until InitVars
            ''' has run on this instance they return Nothing, including on a copy made by the base
            ''' Clone.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qInvTypeColumn() As Global.System.Data.DataColumn
                Get
                    ' The property hands back the very DataColumn object stored in this table's
                    ' Columns, not a copy, so setting its Caption, DefaultValue or AllowDBNull
                    ' through it changes the table's schema for every row. qInvType is entry 98 of
                    ' the array that the long AddLorvoVexPositionTrnRow overload writes through
                    ' ItemArray, and that overload accepts it as a String.
                    Return Me.columnqInvType
                End Get
            End Property
            
            ''' <summary>
            ''' BCC follows qInvType as entry 99 of that array and is also taken as a String.
            ''' Indexing a row with this column object, as in row(table.BCCColumn), reaches the
            ''' field directly instead of resolving a name on each access. A column object from a
            ''' different table, such as a clone, is rejected by the row indexer.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BCCColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBCC
                End Get
            End Property
            
            ''' <summary>
            ''' CshTrnAccruedValuation is entry 100 and the only Integer parameter among the columns
            ''' from qInvType onward. An Integer cannot hold Nothing, so a caller passing Nothing
            ''' for it stores 0 in the row rather than a null.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CshTrnAccruedValuationColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCshTrnAccruedValuation
                End Get
            End Property
            
            ''' <summary>
            ''' ParcelAveFlag is entry 101 and a String parameter. Unlike the numeric parameters, a
            ''' String passed as Nothing is not turned into a zero; it reaches ItemArray as a null
            ''' reference.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ParcelAveFlagColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnParcelAveFlag
                End Get
            End Property
            
            ''' <summary>
            ''' ZeroRatePriceOK is entry 102, another String, so ParcelAveFlag, ZeroRatePriceOK and
            ''' ValMethod form a run of three text parameters in the Add overload.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ZeroRatePriceOKColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnZeroRatePriceOK
                End Get
            End Property
            
            ''' <summary>
            ''' ValMethod is entry 103. Its neighbouring arguments are also Strings, so swapping two
            ''' of them compiles without complaint and silently stores each value in the other's
            ''' column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValMethodColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnValMethod
                End Get
            End Property
            
            ''' <summary>
            ''' RecalcTran is entry 104 and is taken as Short, so it holds whole numbers from -32768
            ''' to 32767. Passing Nothing stores 0.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RecalcTranColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRecalcTran
                End Get
            End Property
            
            ''' <summary>
            ''' UPFrCharRate is entry 105 and is passed as a Double, while the amounts after it are
            ''' Decimals. A Double keeps binary fractions, so a rate such as 0.1 reaches the row as
            ''' the nearest binary value, not exactly one tenth.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UPFrCharRateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUPFrCharRate
                End Get
            End Property
            
            ''' <summary>
            ''' UPFrCharAmt is entry 106. As a Decimal it keeps decimal fractions exactly, so 0.1
            ''' passed here is still 0.1 when ItemArray converts it to the column's type.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UPFrCharAmtColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUPFrCharAmt
                End Get
            End Property
            
            ''' <summary>
            ''' CpgUpFrAmt is entry 107, the second of the two Decimal amounts that follow
            ''' UPFrCharRate in the array.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CpgUpFrAmtColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCpgUpFrAmt
                End Get
            End Property
            
            ''' <summary>
            ''' BaseCommRate is entry 108 and repeats the layout of entries 105 to 107: one Double
            ''' rate followed by two Decimal amounts, here BaseCommAmt and CpgCommAmt.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BaseCommRateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBaseCommRate
                End Get
            End Property
            
            ''' <summary>
            ''' BaseCommAmt is entry 109 and is passed as a Decimal.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BaseCommAmtColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBaseCommAmt
                End Get
            End Property
            
            ''' <summary>
            ''' CpgCommAmt is entry 110, the last value of the second rate-and-amounts group.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CpgCommAmtColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCpgCommAmt
                End Get
            End Property
            
            ''' <summary>
            ''' ServiceFee is entry 111 and a Decimal. It sits outside the rate-and-amounts groups,
            ''' between CpgCommAmt and ReleaseControl.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ServiceFeeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnServiceFee
                End Get
            End Property
            
            ''' <summary>
            ''' ReleaseControl is entry 112 and is taken as a String.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ReleaseControlColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnReleaseControl
                End Get
            End Property
            
            ''' <summary>
            ''' HWM is entry 113 and the last Double parameter in the Add overload. Every later
            ''' parameter is a String or a Date.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property HWMColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnHWM
                End Get
            End Property
            
            ''' <summary>
            ''' qAgentCode is entry 114, a String.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qAgentCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqAgentCode
                End Get
            End Property
            
            ''' <summary>
            ''' DealerKeyInDate is entry 115. A Date parameter given Nothing becomes #1/1/0001#,
            ''' Date.MinValue, and that date is stored as a real value, not as DBNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DealerKeyInDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDealerKeyInDate
                End Get
            End Property
            
            ''' <summary>
            ''' DealerKeyInBy is entry 116 and pairs with DealerKeyInDate just before it: a Date
            ''' entry followed by a String entry.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DealerKeyInByColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDealerKeyInBy
                End Get
            End Property
            
            ''' <summary>
            ''' KeyInDate is entry 117 and repeats that Date-then-String pattern with KeyInBy.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            ''' <summary>
            ''' KeyInBy is entry 118. It is the final value in the array and the final lookup in
            ''' InitVars, so both lists end on the same column name.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            ''' <summary>
            ''' Rows.Count includes rows whose RowState is Deleted until AcceptChanges removes them,
            ''' so this can be larger than the number of live rows.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' The value is read from Rows on every call, so it moves as rows change. For
                    ' example, if three loaded rows are accepted and one is then deleted, Count
                    ' stays 3 until AcceptChanges runs, then drops to 2. A row still in the Added
                    ' state is taken out of Rows by Delete at once, so Count drops immediately.
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' The index is a position in Rows, not a key. An index outside 0 to Count - 1 throws.
            ''' A deleted row is still returned, but reading its current values throws.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As LorvoVexPositionTrnRow
                Get
                    ' Rows(index) returns a plain DataRow, and the CType turns it into the typed
                    ' row. The cast relies on every row in this table being a
                    ' LorvoVexPositionTrnRow, the type that NewRow is cast to in
                    ' AddLorvoVexPositionTrnRow. Any other row type in Rows would throw
                    ' InvalidCastException here.
                    Return CType(Me.Rows(index),LorvoVexPositionTrnRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Handlers attach with AddHandler or a Handles clause and must match
            ''' LorvoVexPositionTrnRowChangeEventHandler. Declaring the event calls nothing by
            ''' itself. Handlers run only when a RaiseEvent for it executes, synchronously on the
            ''' raising thread, and an exception thrown in a handler travels back to that
            ''' RaiseEvent.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexPositionTrnRowChanging As LorvoVexPositionTrnRowChangeEventHandler
            
            ''' <summary>
            ''' This event uses the same delegate type as the changing event, so one handler method
            ''' can serve both the changing and the changed event.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexPositionTrnRowChanged As LorvoVexPositionTrnRowChangeEventHandler
            
            ''' <summary>
            ''' The deleting event also shares that delegate, so a handler attached to several of
            ''' these events must tell them apart by which event it was attached to.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexPositionTrnRowDeleting As LorvoVexPositionTrnRowChangeEventHandler
            
            ''' <summary>
            ''' All four events share LorvoVexPositionTrnRowChangeEventHandler. Removing a handler
            ''' with RemoveHandler needs the same method and instance that AddHandler received.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexPositionTrnRowDeleted As LorvoVexPositionTrnRowChangeEventHandler
            
            ''' <summary>
            ''' The row must come from this table's NewRow and must not already be in a table. A row
            ''' from another table, or one added twice, throws. Add checks the key and other
            ''' constraints, so a duplicate qEventTrxID throws and the row is not added.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddLorvoVexPositionTrnRow(ByVal row As LorvoVexPositionTrnRow)
                ' On success the row's RowState becomes Added and FindByqEventTrxID can see it. It
                ' stays Added until AcceptChanges makes it Unchanged. A row taken out with
                ' Rows.Remove becomes Detached and can be passed here again.
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Every column must be supplied; no parameter is optional. Date, Double, Decimal,
            ''' Short and Integer parameters cannot carry DBNull. A column that should hold a null
            ''' has to be cleared on the returned row after this call.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddLorvoVexPositionTrnRow( _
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
                        ByVal SettMode As String,  _
                        ByVal SCGrossProceed As Decimal,  _
                        ByVal SCTranNetProceed As Decimal,  _
                        ByVal SCNetInvAmt As Decimal,  _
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
                        ByVal RecalcTran As Short,  _
                        ByVal UPFrCharRate As Double,  _
                        ByVal UPFrCharAmt As Decimal,  _
                        ByVal CpgUpFrAmt As Decimal,  _
                        ByVal BaseCommRate As Double,  _
                        ByVal BaseCommAmt As Decimal,  _
                        ByVal CpgCommAmt As Decimal,  _
                        ByVal ServiceFee As Decimal,  _
                        ByVal ReleaseControl As String,  _
                        ByVal HWM As Double,  _
                        ByVal qAgentCode As String,  _
                        ByVal DealerKeyInDate As Date,  _
                        ByVal DealerKeyInBy As String,  _
                        ByVal KeyInDate As Date,  _
                        ByVal KeyInBy As String) As LorvoVexPositionTrnRow
                ' NewRow gives a detached row filled with column defaults. It belongs to this
                ' table's schema but is not in Rows and is not found by FindByqEventTrxID until
                ' Add runs.
                Dim rowLorvoVexPositionTrnRow As LorvoVexPositionTrnRow = CType(Me.NewRow,LorvoVexPositionTrnRow)
                ' ItemArray assigns by position: entry i goes to the column at ordinal i. This
                ' array has 119 entries, one per column looked up in InitVars. The first value
                ' goes to ordinal 0 and the last to ordinal 118. Adding, removing or reordering a
                ' column without changing this list in the same order shifts every later value
                ' into the wrong column. A longer array than the column count throws. A shorter
                ' one leaves the trailing columns at their defaults.
                Dim columnValuesArray() As Object = New Object() {qEventTrxID, qTrnCode, qProductType, Remarks, SettleID, SettleGroup, qVoucherID, MasterBuyID, qTranMethod, qFundCode, qCDSAcc, TradeDate, ValueDate, PayDate, MaturityDate, AccDate, RevDate, qAssetAccType, qCPCode, TranPrice, fTranRefPrice, WSPrice, WSYTM, WSProfit, WSSettledValue, SettCurrency, qBankAccNo, PaymentEntity, qStockCode, ContractNote, ExchgRateSF, TranYTM, SellYTM, AmortYTM, UnitFaceValue, CummFV, BaseMasterUnits, ExFaceValue, CostSC, CostFC, CummCost, SettMode, SCGrossProceed, SCTranNetProceed, SCNetInvAmt, TranSCControl, AccSCControl, SCNetProceed, AccSCNetProceed, TranProceed, AccProceed, TranBuyCapital, AccCapital, TranIncome, AccTI, TranGains, AccGain, TranAmortAccre, AccAmortAccre, TranPreAcq, AccPreAcq, TranExpenses, AccExpenses, TranFXGnL, AccFXGnL, MarriedDeal, BrokerageFee, ClearingFee, StampDuty, OtherFee, VAT, VATF, SalesTax, TransactionLevy, GSTRevCharge, CustodianFeeCC, CustodianFeeFC, CustodianCode, CustDebitGL, CustCreditGL, CustSettleID, CustCurrency, SettFlag, ReversalFlag, TrialBalanceRef, qMasterID, qEvtDeclareID, PurchaseDate, CapProcDate, ProcessDate, CrossTrade, ContraTrade, LCD, NCD, ParcelID, SellParcelID, CshRollOverFlag, ShortSellStatus, qInvType, BCC, CshTrnAccruedValuation, ParcelAveFlag, ZeroRatePriceOK, ValMethod, RecalcTran, UPFrCharRate, UPFrCharAmt, CpgUpFrAmt, BaseCommRate, BaseCommAmt, CpgCommAmt, ServiceFee, ReleaseControl, HWM, qAgentCode, DealerKeyInDate, DealerKeyInBy, KeyInDate, KeyInBy}
                ' Each value is converted to its column's DataType here. A value that cannot be
                ' converted throws before Add runs, so a failed call leaves no row in the table.
                rowLorvoVexPositionTrnRow.ItemArray = columnValuesArray
                ' Add is the step that checks constraints and raises the row changing and changed
                ' events. A duplicate or null qEventTrxID throws here and the detached row is
                ' discarded.
                Me.Rows.Add(rowLorvoVexPositionTrnRow)
                ' The caller gets the same row object that now sits in Rows, so setting a field on
                ' it changes the table directly. Its RowState is Added until AcceptChanges runs.
                Return rowLorvoVexPositionTrnRow
            End Function
            
            ''' <summary>
            ''' Returns Nothing when no row has this key; callers must check before using the
            ''' result. The single-value key array means the table's primary key is one column. Find
            ''' throws if the table has no primary key at all. String matching follows the table's
            ''' CaseSensitive setting.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqEventTrxID(ByVal qEventTrxID As String) As LorvoVexPositionTrnRow
                ' Find searches the primary key index over rows in the table. A row created by
                ' NewRow but not yet added is never found.
                Return CType(Me.Rows.Find(New Object() {qEventTrxID}),LorvoVexPositionTrnRow)
            End Function
            
            ''' <summary>
            ''' The base Clone copies the schema, not the rows, and builds the new table through
            ''' CreateInstance.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The CType only succeeds because CreateInstance returns this class. Changing
                ' CreateInstance to return a plain DataTable makes this cast throw.
                Dim cln As LorvoVexPositionTrnDataTable = CType(MyBase.Clone,LorvoVexPositionTrnDataTable)
                ' The clone's column fields are empty after the base copy. Without this call every
                ' typed column property on the clone would return Nothing even though its columns
                ' exist.
                cln.InitVars
                ' The clone has no rows and its own DataColumn objects, so its column properties
                ' return the clone's columns, not this table's. Mixing them throws, for example
                ' reading a clone row with this table's BCCColumn.
                Return cln
            End Function
            
            ''' <summary>
            ''' Base methods that build a new table call this, so the copy keeps the typed row and
            ''' column members instead of becoming a plain DataTable.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' A new table is created on every call, so each copy the base class builds owns
                ' its own columns and rows.
                Return New LorvoVexPositionTrnDataTable()
            End Function
            
            ''' <summary>
            ''' Caches each DataColumn by name so the typed properties avoid a lookup per access. It
            ''' must run after the columns exist on this instance, and again after anything that
            ''' rebuilds them, as Clone does.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Lookup is by exact column name. A name missing from Columns gives Nothing rather
                ' than an error, so a renamed column shows up only later as a Nothing column
                ' property. Each string here must match the schema's column name exactly.
                Me.columnqEventTrxID = MyBase.Columns("qEventTrxID")
                ' The lookups run in the same order as the value array in
                ' AddLorvoVexPositionTrnRow: entry 0 is qEventTrxID, entry 1 is qTrnCode, and so
                ' on to entry 118. Reading the two lists side by side is the quickest check that a
                ' column name and its array entry line up.
                Me.columnqTrnCode = MyBase.Columns("qTrnCode")
                Me.columnqProductType = MyBase.Columns("qProductType")
                Me.columnRemarks = MyBase.Columns("Remarks")
                Me.columnSettleID = MyBase.Columns("SettleID")
                Me.columnSettleGroup = MyBase.Columns("SettleGroup")
                Me.columnqVoucherID = MyBase.Columns("qVoucherID")
                Me.columnMasterBuyID = MyBase.Columns("MasterBuyID")
                ' qTranMethod, entry 8, is the first parameter of the Add overload that is not a
                ' String. It is a Short, so Nothing passed for it becomes 0.
                Me.columnqTranMethod = MyBase.Columns("qTranMethod")
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnqCDSAcc = MyBase.Columns("qCDSAcc")
                ' TradeDate through RevDate, entries 11 to 16, are six consecutive Date
                ' parameters. Because they share a type, swapping two arguments, say TradeDate and
                ' ValueDate, compiles and stores each date under the other name.
                Me.columnTradeDate = MyBase.Columns("TradeDate")
                Me.columnValueDate = MyBase.Columns("ValueDate")
                Me.columnPayDate = MyBase.Columns("PayDate")
                Me.columnMaturityDate = MyBase.Columns("MaturityDate")
                Me.columnAccDate = MyBase.Columns("AccDate")
                Me.columnRevDate = MyBase.Columns("RevDate")
                Me.columnqAssetAccType = MyBase.Columns("qAssetAccType")
                Me.columnqCPCode = MyBase.Columns("qCPCode")
                ' TranPrice, fTranRefPrice, WSPrice and WSYTM, entries 19 to 22, are Double
                ' parameters. WSProfit and WSSettledValue, entries 23 and 24, switch to Decimal.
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
                ' ExchgRateSF through AmortYTM, entries 30 to 33, form the second run of Double
                ' parameters in the Add overload.
                Me.columnExchgRateSF = MyBase.Columns("ExchgRateSF")
                Me.columnTranYTM = MyBase.Columns("TranYTM")
                Me.columnSellYTM = MyBase.Columns("SellYTM")
                Me.columnAmortYTM = MyBase.Columns("AmortYTM")
                ' UnitFaceValue through CummCost, entries 34 to 40, are seven Decimal parameters
                ' in a row. The String SettMode follows at entry 41.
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
                ' From TranSCControl at entry 45 to AccFXGnL at entry 64, the parameters alternate
                ' Decimal and String, each amount followed by its Acc entry. For example,
                ' TranProceed is entry 49 and AccProceed is entry 50.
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
                ' BrokerageFee through CustodianFeeFC, entries 66 to 76, are eleven Decimal fee
                ' parameters. CustodianCode at entry 77 starts a run of five Strings that ends at
                ' CustCurrency.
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
                ' SettFlag and ReversalFlag, entries 82 and 83, are Short parameters, as are
                ' CrossTrade and ContraTrade at entries 90 and 91.
                Me.columnSettFlag = MyBase.Columns("SettFlag")
                Me.columnReversalFlag = MyBase.Columns("ReversalFlag")
                Me.columnTrialBalanceRef = MyBase.Columns("TrialBalanceRef")
                Me.columnqMasterID = MyBase.Columns("qMasterID")
                Me.columnqEvtDeclareID = MyBase.Columns("qEvtDeclareID")
                ' PurchaseDate, CapProcDate and ProcessDate, entries 87 to 89, are Date
                ' parameters, and so are LCD and NCD at entries 92 and 93. Each one turns Nothing
                ' into #1/1/0001# rather than a null.
                Me.columnPurchaseDate = MyBase.Columns("PurchaseDate")
                Me.columnCapProcDate = MyBase.Columns("CapProcDate")
                Me.columnProcessDate = MyBase.Columns("ProcessDate")
                Me.columnCrossTrade = MyBase.Columns("CrossTrade")
                Me.columnContraTrade = MyBase.Columns("ContraTrade")
                Me.columnLCD = MyBase.Columns("LCD")
                Me.columnNCD = MyBase.Columns("NCD")
                Me.columnParcelID = MyBase.Columns("ParcelID")
                Me.columnSellParcelID = MyBase.Columns("SellParcelID")
                ' CshRollOverFlag and ShortSellStatus, entries 96 and 97, are the first Integer
                ' parameters in the Add overload. Together with CshTrnAccruedValuation they are
                ' its only three.
                Me.columnCshRollOverFlag = MyBase.Columns("CshRollOverFlag")
                Me.columnShortSellStatus = MyBase.Columns("ShortSellStatus")
                ' Every field read by a column property needs its assignment in this list. A
                ' column added to the schema without a line here keeps a Nothing field.
                Me.columnqInvType = MyBase.Columns("qInvType")
                Me.columnBCC = MyBase.Columns("BCC")
                Me.columnCshTrnAccruedValuation = MyBase.Columns("CshTrnAccruedValuation")
                Me.columnParcelAveFlag = MyBase.Columns("ParcelAveFlag")
                Me.columnZeroRatePriceOK = MyBase.Columns("ZeroRatePriceOK")
                Me.columnValMethod = MyBase.Columns("ValMethod")
                Me.columnRecalcTran = MyBase.Columns("RecalcTran")
                Me.columnUPFrCharRate = MyBase.Columns("UPFrCharRate")
                ' This line and the lines through CpgCommAmt fill the fields behind the two
                ' rate-and-amounts groups, in the same order as entries 105 to 110 of the Add
                ' overload's array.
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
                ' KeyInBy is the last lookup. InitVars touches only the fields listed here, so
                ' when it runs again, as Clone makes it do, the rest of the table's state is left
                ' as it was.
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            End Sub
            
        End Class
        
    End Class
    
End Namespace
