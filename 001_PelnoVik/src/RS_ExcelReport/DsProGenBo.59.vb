Option Strict Off
Option Explicit On

Namespace RS_ExcelReport
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class pvLorvoVexPositionTrnGetTrnMstExtDataTable
            Inherits TypedTableBase(Of pvLorvoVexPositionTrnGetTrnMstExtRow)
            
            ''' <summary>
            ''' The ...Column properties return the DataColumn objects belonging to this table
            ''' instance. They can be used with row indexers, IsNull checks and Select expressions
            ''' without spelling column names as strings. For a clone, they refer to the clone's own
            ''' columns only after InitVars has run.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property VATColumn() As DataColumn
                Get
                    ' The field is returned as is, with no lookup by name. If code renames the
                    ' column through this reference, this property still finds it, while lookups
                    ' by the old name string fail. The full Add overload takes VAT as Decimal, at
                    ' index 63 of its value array.
                    Return Me.columnVAT
                End Get
            End Property
            
            ''' <summary>
            ''' VATF comes right after VAT, at index 64 of the Add overload's value array, and is
            ''' also Decimal. Both arguments share a type, so swapping them at a call site compiles
            ''' without complaint and stores each amount in the other column.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property VATFColumn() As DataColumn
                Get
                    Return Me.columnVATF
                End Get
            End Property
            
            ''' <summary>
            ''' SalesTax sits at index 65 of the Add array. It is followed by TransactionLevy at 66
            ''' and GSTRevCharge at 67, all Decimal. Decimal keeps amounts such as 0.1 exact, so
            ''' summing these columns gains none of the binary rounding that the Double columns
            ''' further on can show.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SalesTaxColumn() As DataColumn
                Get
                    Return Me.columnSalesTax
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TransactionLevyColumn() As DataColumn
                Get
                    Return Me.columnTransactionLevy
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
            ''' CustodianFeeCC and CustodianFeeFC are at indexes 68 and 69, both Decimal. After
            ''' them, SecondPrincipal at index 107 is the only other Decimal value in the array.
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
            ''' CustodianCode opens a run of five String parameters at indexes 70 to 74:
            ''' CustodianCode, CustDebitGL, CustCreditGL, CustSettleID and CustCurrency. Any two of
            ''' them can trade places at a call site with no compile error, so order at the call
            ''' matters more than the types show.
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
            ''' SettFlag is taken as Short, at index 75. With Option Strict Off, passing an Integer
            ''' variable compiles. A value outside -32768 to 32767, such as 40000, throws
            ''' OverflowException at the call, before NewRow runs, so no row is created.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SettFlagColumn() As DataColumn
                Get
                    Return Me.columnSettFlag
                End Get
            End Property
            
            ''' <summary>
            ''' ReversalFlag is the Short at index 76, right after SettFlag. The same narrowing rule
            ''' applies: Integer arguments compile but must fit in the Short range at run time.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ReversalFlagColumn() As DataColumn
                Get
                    Return Me.columnReversalFlag
                End Get
            End Property
            
            ''' <summary>
            ''' TrialBalanceRef, qMasterID and qEvtDeclareID fill indexes 77 to 79 of the Add array,
            ''' all as String.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TrialBalanceRefColumn() As DataColumn
                Get
                    Return Me.columnTrialBalanceRef
                End Get
            End Property
            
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
            ''' PurchaseDate is at index 80 as Date. Date is a value type, so the full Add overload
            ''' cannot put DBNull here. Passing Nothing stores Date's default value instead. To
            ''' leave the column null, assign DBNull.Value through the row indexer with this column
            ''' after adding; that works only if the column allows nulls.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PurchaseDateColumn() As DataColumn
                Get
                    Return Me.columnPurchaseDate
                End Get
            End Property
            
            ''' <summary>
            ''' CapProcDate and ProcessDate follow PurchaseDate at indexes 81 and 82. Three Date
            ''' parameters sit in a row, so a swapped pair still compiles, and the same no-null rule
            ''' holds for each.
            ''' </summary>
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
            ''' CrossTrade and ContraTrade are the Shorts at indexes 83 and 84. Like SettFlag, an
            ''' out-of-range Integer argument fails at the call with OverflowException.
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
            ''' LCD is at index 85 and NCD at 86, both Date. In a Select filter a date literal is
            ''' written between # signs, and the column name must match this column's ColumnName,
            ''' not the property name.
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
            ''' ParcelID is the String at index 87.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ParcelIDColumn() As DataColumn
                Get
                    Return Me.columnParcelID
                End Get
            End Property
            
            ''' <summary>
            ''' CshRollOverFlag is at index 88 and ShortSellStatus at 89. Both are taken as Integer,
            ''' unlike the Short flags earlier, so a value such as 40000 passes here without
            ''' overflow.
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
            ''' qInvType and BCC take indexes 90 and 91, both String.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qInvTypeColumn() As DataColumn
                Get
                    Return Me.columnqInvType
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BCCColumn() As DataColumn
                Get
                    Return Me.columnBCC
                End Get
            End Property
            
            ''' <summary>
            ''' DealerKeyInDate and DealerKeyInBy are at indexes 92 and 93, and KeyInDate and
            ''' KeyInBy at 94 and 95. Each pair is a Date followed by a String, so the Date in each
            ''' pair cannot be left null through the Add overload.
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
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            ''' <summary>
            ''' FixedRate is at index 96 and FloatRate at 97, both Double. Unlike the Decimal fee
            ''' columns, a rate such as 0.1 is stored as the nearest binary value, so an
            ''' exact-equality filter on a computed rate can miss it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FixedRateColumn() As DataColumn
                Get
                    Return Me.columnFixedRate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FloatRateColumn() As DataColumn
                Get
                    Return Me.columnFloatRate
                End Get
            End Property
            
            ''' <summary>
            ''' FloatIndex is the String at index 98. It sits between the Double FloatRate and the
            ''' Integer Frequency.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FloatIndexColumn() As DataColumn
                Get
                    Return Me.columnFloatIndex
                End Get
            End Property
            
            ''' <summary>
            ''' Frequency and DayCountBasis are the Integers at indexes 99 and 100.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FrequencyColumn() As DataColumn
                Get
                    Return Me.columnFrequency
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DayCountBasisColumn() As DataColumn
                Get
                    Return Me.columnDayCountBasis
                End Get
            End Property
            
            ''' <summary>
            ''' SecondCurrency and ValCode are Strings at indexes 101 and 102.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SecondCurrencyColumn() As DataColumn
                Get
                    Return Me.columnSecondCurrency
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValCodeColumn() As DataColumn
                Get
                    Return Me.columnValCode
                End Get
            End Property
            
            ''' <summary>
            ''' MstWSPrice is the Double at index 103.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MstWSPriceColumn() As DataColumn
                Get
                    Return Me.columnMstWSPrice
                End Get
            End Property
            
            ''' <summary>
            ''' SecFixedRate is a Double at index 104, and SecFloatIndex a String at 105.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SecFixedRateColumn() As DataColumn
                Get
                    Return Me.columnSecFixedRate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SecFloatIndexColumn() As DataColumn
                Get
                    Return Me.columnSecFloatIndex
                End Get
            End Property
            
            ''' <summary>
            ''' DerType is the String at index 106.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DerTypeColumn() As DataColumn
                Get
                    Return Me.columnDerType
                End Get
            End Property
            
            ''' <summary>
            ''' SecondPrincipal is at index 107. It is the only Decimal in the array after
            ''' CustodianFeeFC at index 69.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SecondPrincipalColumn() As DataColumn
                Get
                    Return Me.columnSecondPrincipal
                End Get
            End Property
            
            ''' <summary>
            ''' UnderlyingAsset is the String at index 108.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnderlyingAssetColumn() As DataColumn
                Get
                    Return Me.columnUnderlyingAsset
                End Get
            End Property
            
            ''' <summary>
            ''' fPriceMultiple, a Double, is the last value in the Add array, at index 109. That
            ''' makes 110 values in all, so the table needs at least 110 columns for the ItemArray
            ''' assignment to succeed.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property fPriceMultipleColumn() As DataColumn
                Get
                    Return Me.columnfPriceMultiple
                End Get
            End Property
            
            ''' <summary>
            ''' Browsable(false) keeps Count out of designer property grids. Count includes Deleted
            ''' rows, so a loop from 0 to Count - 1 through Item can reach rows whose current values
            ''' throw. Check each row's RowState before reading it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' This includes rows marked Deleted, which stay in Rows until AcceptChanges.
                    ' After loading 3 rows, calling AcceptChanges, then Delete on one of them,
                    ' Count still returns 3. Once AcceptChanges runs again, it drops to 2.
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Default lets callers write table(2) as shorthand for table.Item(2). The cast relies
            ''' on each row in Rows being of the typed row class; both Add methods here only insert
            ''' such rows.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Default Public ReadOnly Property Item(ByVal index As Integer) As pvLorvoVexPositionTrnGetTrnMstExtRow
                Get
                    ' The index is zero-based, so with a Count of 3 the valid indexes are 0 to 2.
                    ' Anything outside that throws. The returned row may be in the Deleted state,
                    ' and reading its current values then throws.
                    Return CType(Me.Rows(index),pvLorvoVexPositionTrnGetTrnMstExtRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Passing Nothing makes Rows.Add throw ArgumentNullException. After a successful call
            ''' the row's RowState is Added until AcceptChanges runs, and later edits to the row
            ''' change the table directly.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpvLorvoVexPositionTrnGetTrnMstExtRow(ByVal row As pvLorvoVexPositionTrnGetTrnMstExtRow)
                ' The row must come from this table's NewRow and not yet be in any table. Adding a
                ' row that already belongs to this or another table throws. Constraints are
                ' checked here as in the other overload.
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Every parameter is required and typed. The value-type ones, such as the Date,
            ''' Decimal, Double, Short and Integer parameters, cannot carry DBNull. Example: a call
            ''' with qEventTrxID "T1" and VAT 12.50 builds an array of 110 values, with "T1" at
            ''' index 0 and 12.50 at index 63.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpvLorvoVexPositionTrnGetTrnMstExtRow(ByVal qEventTrxID As String, ByVal qTrnCode As String, ByVal qProductType As String, ByVal Remarks As String, ByVal SettleID As String, ByVal SettleGroup As String, ByVal qVoucherID As String, ByVal MasterBuyID As String, ByVal qTranMethod As Short, ByVal qFundCode As String, ByVal qCDSAcc As String, ByVal TradeDate As Date, ByVal ValueDate As Date, ByVal PayDate As Date, ByVal MaturityDate As Date, ByVal AccDate As Date, ByVal RevDate As Date, ByVal qAssetAccType As String, ByVal qCPCode As String, ByVal TranPrice As Double, ByVal fTranRefPrice As Double, ByVal WSPrice As Double, ByVal WSYTM As Double, ByVal WSProfit As Decimal, ByVal WSSettledValue As Decimal, ByVal SettCurrency As String, ByVal qBankAccNo As String, ByVal PaymentEntity As String, ByVal qStockCode As String, ByVal ContractNote As String, ByVal ExchgRateSF As Double, ByVal TranYTM As Double, ByVal UnitFaceValue As Decimal, ByVal CummFV As Decimal, ByVal CostSC As Decimal, ByVal CostFC As Decimal, ByVal CummCost As Decimal, ByVal SCGrossProceed As Decimal, ByVal TranSCControl As Decimal, ByVal AccSCControl As String, ByVal SCNetProceed As Decimal, ByVal AccSCNetProceed As String, ByVal TranProceed As Decimal, ByVal AccProceed As String, ByVal TranBuyCapital As Decimal, ByVal AccCapital As String, ByVal TranIncome As Decimal, ByVal AccTI As String, ByVal TranGains As Decimal, ByVal AccGain As String, ByVal TranAmortAccre As Decimal, ByVal AccAmortAccre As String, ByVal TranPreAcq As Decimal, ByVal AccPreAcq As String, ByVal TranExpenses As Decimal, ByVal AccExpenses As String, ByVal TranFXGnL As Decimal, ByVal AccFXGnL As String, ByVal MarriedDeal As String, ByVal BrokerageFee As Decimal, ByVal ClearingFee As Decimal, ByVal StampDuty As Decimal, ByVal OtherFee As Decimal, ByVal VAT As Decimal, ByVal VATF As Decimal, ByVal SalesTax As Decimal, ByVal TransactionLevy As Decimal, ByVal GSTRevCharge As Decimal, ByVal CustodianFeeCC As Decimal, ByVal CustodianFeeFC As Decimal, ByVal CustodianCode As String, ByVal CustDebitGL As String, ByVal CustCreditGL As String, ByVal CustSettleID As String, ByVal CustCurrency As String, ByVal SettFlag As Short, ByVal ReversalFlag As Short, ByVal TrialBalanceRef As String, ByVal qMasterID As String, ByVal qEvtDeclareID As String, ByVal PurchaseDate As Date, ByVal CapProcDate As Date, ByVal ProcessDate As Date, ByVal CrossTrade As Short, ByVal ContraTrade As Short, ByVal LCD As Date, ByVal NCD As Date, ByVal ParcelID As String, ByVal CshRollOverFlag As Integer, ByVal ShortSellStatus As Integer, ByVal qInvType As String, ByVal BCC As String, ByVal DealerKeyInDate As Date, ByVal DealerKeyInBy As String, ByVal KeyInDate As Date, ByVal KeyInBy As String, ByVal FixedRate As Double, ByVal FloatRate As Double, ByVal FloatIndex As String, ByVal Frequency As Integer, ByVal DayCountBasis As Integer, ByVal SecondCurrency As String, ByVal ValCode As String, ByVal MstWSPrice As Double, ByVal SecFixedRate As Double, ByVal SecFloatIndex As String, ByVal DerType As String, ByVal SecondPrincipal As Decimal, ByVal UnderlyingAsset As String, ByVal fPriceMultiple As Double) As pvLorvoVexPositionTrnGetTrnMstExtRow
                ' NewRow returns a detached row with each column at its default. It is not part of
                ' Rows and raises no row events until it is added below.
                Dim rowpvLorvoVexPositionTrnGetTrnMstExtRow As pvLorvoVexPositionTrnGetTrnMstExtRow = CType(Me.NewRow,pvLorvoVexPositionTrnGetTrnMstExtRow)
                ' ItemArray fills columns by position, not by name, so this array must list the
                ' values in the exact order of the table's columns. Adding, removing or reordering
                ' a column means changing this list and the parameter list together, or values
                ' land in the wrong columns. A value that cannot be converted to its column's type
                ' makes the assignment throw. An array longer than the column count throws, and a
                ' shorter one leaves the trailing columns at their defaults.
                Dim columnValuesArray() As Object = New Object() {qEventTrxID, qTrnCode, qProductType, Remarks, SettleID, SettleGroup, qVoucherID, MasterBuyID, qTranMethod, qFundCode, qCDSAcc, TradeDate, ValueDate, PayDate, MaturityDate, AccDate, RevDate, qAssetAccType, qCPCode, TranPrice, fTranRefPrice, WSPrice, WSYTM, WSProfit, WSSettledValue, SettCurrency, qBankAccNo, PaymentEntity, qStockCode, ContractNote, ExchgRateSF, TranYTM, UnitFaceValue, CummFV, CostSC, CostFC, CummCost, SCGrossProceed, TranSCControl, AccSCControl, SCNetProceed, AccSCNetProceed, TranProceed, AccProceed, TranBuyCapital, AccCapital, TranIncome, AccTI, TranGains, AccGain, TranAmortAccre, AccAmortAccre, TranPreAcq, AccPreAcq, TranExpenses, AccExpenses, TranFXGnL, AccFXGnL, MarriedDeal, BrokerageFee, ClearingFee, StampDuty, OtherFee, VAT, VATF, SalesTax, TransactionLevy, GSTRevCharge, CustodianFeeCC, CustodianFeeFC, CustodianCode, CustDebitGL, CustCreditGL, CustSettleID, CustCurrency, SettFlag, ReversalFlag, TrialBalanceRef, qMasterID, qEvtDeclareID, PurchaseDate, CapProcDate, ProcessDate, CrossTrade, ContraTrade, LCD, NCD, ParcelID, CshRollOverFlag, ShortSellStatus, qInvType, BCC, DealerKeyInDate, DealerKeyInBy, KeyInDate, KeyInBy, FixedRate, FloatRate, FloatIndex, Frequency, DayCountBasis, SecondCurrency, ValCode, MstWSPrice, SecFixedRate, SecFloatIndex, DerType, SecondPrincipal, UnderlyingAsset, fPriceMultiple}
                ' The values are set while the row is still detached, so the table never holds a
                ' half-filled row. If the assignment throws, nothing has been added.
                rowpvLorvoVexPositionTrnGetTrnMstExtRow.ItemArray = columnValuesArray
                ' Constraints are checked here, not when ItemArray is set. While constraints are
                ' enforced, a duplicate key or a null in a column that disallows it throws at this
                ' call, and the row stays out of the table.
                Me.Rows.Add(rowpvLorvoVexPositionTrnGetTrnMstExtRow)
                ' The row comes back in the Added state. A later AcceptChanges makes it Unchanged,
                ' while RejectChanges before that removes it from the table again. The caller can
                ' use the returned reference to set null values that the parameters cannot
                ' express.
                Return rowpvLorvoVexPositionTrnGetTrnMstExtRow
            End Function
            
            ''' <summary>
            ''' The value is matched against whatever single column forms the primary key; the
            ''' method's name alone does not make that column qEventTrxID. Example: after an Add
            ''' call whose first argument was "T1", FindByqEventTrxID("T1") returns that row only if
            ''' the first column is the key.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqEventTrxID(ByVal qEventTrxID As String) As pvLorvoVexPositionTrnGetTrnMstExtRow
                ' Rows.Find searches the primary key and takes one value per key column, so this
                ' relies on a single-column key. It returns Nothing when no row matches, and it
                ' throws if the table has no primary key. String comparison follows the table's
                ' CaseSensitive setting.
                Return CType(Me.Rows.Find(New Object() {qEventTrxID}),pvLorvoVexPositionTrnGetTrnMstExtRow)
            End Function
            
            ''' <summary>
            ''' The override still returns DataTable, so callers cast the result back to this class
            ''' to reach the typed ...Column properties and Add methods.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone copies the structure but no rows. It makes the new table through
                ' CreateInstance, which is why the cast to this type succeeds.
                Dim cln As pvLorvoVexPositionTrnGetTrnMstExtDataTable = CType(MyBase.Clone,pvLorvoVexPositionTrnGetTrnMstExtDataTable)
                ' The base copy knows nothing of the column fields this class keeps, such as
                ' columnVAT. InitVars must run on the clone before any of its ...Column properties
                ' are read.
                cln.InitVars
                ' The clone holds no rows and belongs to no DataSet. Adding rows to it leaves this
                ' table unchanged.
                Return cln
            End Function
            
            ''' <summary>
            ''' A class derived from this table must override CreateInstance again. Otherwise its
            ''' clones and copies come back as this class, not the derived one.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' The base Clone and Copy create their new table through this method. Returning
                ' any other type would make the cast in Clone fail and turn copies into plain
                ' DataTables.
                Return New pvLorvoVexPositionTrnGetTrnMstExtDataTable()
            End Function
            
        End Class
        
    End Class
    
End Namespace
