' Defines a strongly typed DataTable nested inside the DsProGenBo DataSet, whose rows are
' pvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelIDRow objects. Each DataColumn
' of the table is exposed through a read-only property, so callers can reach cells by column
' object instead of by a name string. Each accessor returns a column field the table holds, so
' repeated calls yield the same DataColumn instance. Count and the default Item indexer read
' through the inherited Rows collection, and Item casts each DataRow to the typed row class. A
' RowChanging event is declared with its matching handler delegate.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Namespace RS_GarleNo
Partial Public Class DsProGenBo
    Inherits DataSet
    
    Partial Public Class pvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelIDDataTable
        Inherits TypedTableBase(Of pvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelIDRow)
        
        ''' <summary>
        ''' Every column accessor below has the same shape. DebuggerNonUserCode makes the debugger
        ''' step over the getter, and GeneratedCode tags it as tool-produced. The getter hands back
        ''' the stored column field unchanged and never creates a column, so if that field is
        ''' Nothing the caller receives Nothing.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property WSPriceColumn() As DataColumn
            Get
                ' Passing this object to a row's indexer, as in row(table.WSPriceColumn), reaches
                ' the cell by column reference. That skips the by-name lookup a string index
                ' needs, and it keeps working even if the column's ColumnName is later changed.
                Return Me.columnWSPrice
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property WSYTMColumn() As DataColumn
            Get
                ' A cell that holds no value reads back as DBNull.Value, not as zero. Test
                ' row.IsNull(WSYTMColumn) before feeding the value into arithmetic, because
                ' converting DBNull to a number throws.
                Return Me.columnWSYTM
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property WSProfitColumn() As DataColumn
            Get
                Return Me.columnWSProfit
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property WSSettledValueColumn() As DataColumn
            Get
                ' The column object carries its own DataType. Assigning a value that cannot be
                ' stored as that type through row(WSSettledValueColumn) throws ArgumentException
                ' at assignment time, not when the table is later saved.
                Return Me.columnWSSettledValue
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SettCurrencyColumn() As DataColumn
            Get
                Return Me.columnSettCurrency
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qBankAccNoColumn() As DataColumn
            Get
                ' The lowercase leading q is part of the member name and is used as it stands.
                ' Visual Basic names are case-insensitive, so a new member that differs from
                ' qBankAccNoColumn only in letter case would clash with this one.
                Return Me.columnqBankAccNo
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PaymentEntityColumn() As DataColumn
            Get
                Return Me.columnPaymentEntity
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qStockCodeColumn() As DataColumn
            Get
                ' Like qBankAccNoColumn, this accessor keeps the lowercase q prefix exactly as the
                ' column field is named. Callers must use the same spelling, apart from letter
                ' case, which Visual Basic ignores.
                Return Me.columnqStockCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ContractNoteColumn() As DataColumn
            Get
                Return Me.columnContractNote
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ExchgRateSFColumn() As DataColumn
            Get
                Return Me.columnExchgRateSF
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TranYTMColumn() As DataColumn
            Get
                ' Select filters, Sort strings and DataView.RowFilter expressions take column
                ' names, not DataColumn objects. Callers building such expressions read the
                ' ColumnName from this object rather than hard-coding a string.
                Return Me.columnTranYTM
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SellYTMColumn() As DataColumn
            Get
                Return Me.columnSellYTM
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AmortYTMColumn() As DataColumn
            Get
                Return Me.columnAmortYTM
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UnitFaceValueColumn() As DataColumn
            Get
                Return Me.columnUnitFaceValue
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CummFVColumn() As DataColumn
            Get
                ' The same column object also reads older row versions. For example,
                ' row(CummFVColumn, DataRowVersion.Original) returns the value as it stood before
                ' the current edit, which lets a caller compare old and new values without a
                ' second lookup.
                Return Me.columnCummFV
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BaseMasterUnitsColumn() As DataColumn
            Get
                Return Me.columnBaseMasterUnits
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ExFaceValueColumn() As DataColumn
            Get
                Return Me.columnExFaceValue
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CostSCColumn() As DataColumn
            Get
                Return Me.columnCostSC
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CostFCColumn() As DataColumn
            Get
                Return Me.columnCostFC
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CummCostColumn() As DataColumn
            Get
                ' Returns the stored reference itself, so two calls compare equal with Is. Code
                ' that caches the result in a local stays valid for as long as the column remains
                ' in this table's Columns collection.
                Return Me.columnCummCost
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SCGrossProceedColumn() As DataColumn
            Get
                Return Me.columnSCGrossProceed
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TranSCControlColumn() As DataColumn
            Get
                Return Me.columnTranSCControl
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccSCControlColumn() As DataColumn
            Get
                Return Me.columnAccSCControl
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SCNetProceedColumn() As DataColumn
            Get
                ' DataTable.Compute takes aggregate expressions written with column names, for
                ' example Sum over SCNetProceed. The name inside such an expression must match
                ' this object's ColumnName, or Compute throws when it evaluates the expression.
                Return Me.columnSCNetProceed
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccSCNetProceedColumn() As DataColumn
            Get
                Return Me.columnAccSCNetProceed
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TranProceedColumn() As DataColumn
            Get
                ' From TranProceed through AccFXGnL, the accessors come in adjacent pairs: a
                ' Tran-prefixed column followed by an Acc-prefixed one. Keeping each pair next to
                ' each other when editing preserves that layout.
                Return Me.columnTranProceed
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccProceedColumn() As DataColumn
            Get
                Return Me.columnAccProceed
            End Get
        End Property
        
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
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TranIncomeColumn() As DataColumn
            Get
                ' A column reference also works with DataRow.SetNull style checks. Writing
                ' DBNull.Value through row(TranIncomeColumn) succeeds only when the column's
                ' AllowDBNull is True, and otherwise throws.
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
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TranPreAcqColumn() As DataColumn
            Get
                ' Reading through a column object on a row whose RowState is Deleted throws
                ' DeletedRowInaccessibleException for the Current version. A loop over Rows that
                ' may include deleted rows has to check RowState before reading this column.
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
                ' The getter performs no validation or conversion of its own. Whatever type and
                ' constraints the column object carries are applied by DataRow when values are
                ' read or written through it.
                Return Me.columnMarriedDeal
            End Get
        End Property
        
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
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property VATColumn() As DataColumn
            Get
                Return Me.columnVAT
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property VATFColumn() As DataColumn
            Get
                ' VATFColumn and VATColumn are separate column objects. Code must pass the
                ' intended one, because both are typed DataColumn and the compiler cannot catch a
                ' swap between them.
                Return Me.columnVATF
            End Get
        End Property
        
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
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CustodianCodeColumn() As DataColumn
            Get
                ' A DataColumn can also serve as a key in DataView sorting and in DataRelation
                ' definitions. Passing this object instead of a name ties the relation to this
                ' exact column of this table.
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
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SettFlagColumn() As DataColumn
            Get
                ' Flag-style columns are often filtered on. A DataView RowFilter such as the
                ' column name compared to a literal value is evaluated against the name this
                ' object reports, so renaming the column means updating any such filter text.
                Return Me.columnSettFlag
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ReversalFlagColumn() As DataColumn
            Get
                ' Returns the column field directly, without touching any row. Calling the getter
                ' is therefore cheap, and looping over many rows with the result held in a local
                ' needs no repeated property call.
                Return Me.columnReversalFlag
            End Get
        End Property
        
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
                ' This is another q-prefixed accessor, kept as named. Like the rest, it returns
                ' the DataColumn itself, so row(qMasterIDColumn) reads the cell rather than the
                ' column.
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
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PurchaseDateColumn() As DataColumn
            Get
                ' When a date column holds a value, reading it through the row indexer returns a
                ' boxed object. With Option Strict Off, assigning that object to a Date variable
                ' converts implicitly, but a DBNull cell makes that conversion throw
                ' InvalidCastException.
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
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ParcelIDColumn() As DataColumn
            Get
                ' ParcelIDColumn and SellParcelIDColumn are distinct objects. A lookup that
                ' matches one against the other must read both cells explicitly, because the
                ' table's column objects do not link them.
                Return Me.columnParcelID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SellParcelIDColumn() As DataColumn
            Get
                Return Me.columnSellParcelID
            End Get
        End Property
        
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
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CshTrnAccruedValuationColumn() As DataColumn
            Get
                Return Me.columnCshTrnAccruedValuation
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ParcelAveFlagColumn() As DataColumn
            Get
                Return Me.columnParcelAveFlag
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ZeroRatePriceOKColumn() As DataColumn
            Get
                ' DataColumn.DataType here decides how a cell's object value must be converted.
                ' Comparing the raw object with a literal under Option Strict Off may rely on
                ' late-bound conversion, which can throw at run time if the cell holds DBNull.
                Return Me.columnZeroRatePriceOK
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ValMethodColumn() As DataColumn
            Get
                Return Me.columnValMethod
            End Get
        End Property
        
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
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MstTrnIDColumn() As DataColumn
            Get
                ' Like every accessor in this table, it returns the same instance on each call.
                ' Holding the result across many rows gives the same result as calling the
                ' property per row, with less overhead.
                Return Me.columnMstTrnID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CouponColumn() As DataColumn
            Get
                ' This is the last column accessor before the row-level members. A new column
                ' needs a matching field and an accessor of the same shape, placed alongside
                ' these.
                Return Me.columnCoupon
            End Get
        End Property
        
        ''' <summary>
        ''' Browsable(false) hides Count from design-time property grids. The value is read live
        ''' from Rows, so it includes rows marked Deleted that have not yet been accepted and
        ''' excludes rows that were created but never added.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Delegates to the inherited Rows collection, so Count always matches Rows.Count;
                ' an empty table gives 0.
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' As the default property, it lets callers write table(i) to get a typed row. The index is
        ''' zero-based and valid from 0 to Count - 1: with Count = 3, table(2) is the last row and
        ''' table(3) makes the Rows indexer throw IndexOutOfRangeException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Default Public ReadOnly Property Item(ByVal index As Integer) As pvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelIDRow
            Get
                ' CType converts the untyped DataRow to the typed row class. A row in Rows that is
                ' not that class would make the cast throw InvalidCastException, so the indexer
                ' succeeds only when the rows are of the typed row class.
                Return CType(Me.Rows(index),pvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelIDRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Declares the RowChanging event with its matching delegate type. Handlers attach through
        ''' AddHandler or a WithEvents variable, and they run only when something raises the event
        ''' with RaiseEvent.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelIDRowChanging As pvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelIDRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
