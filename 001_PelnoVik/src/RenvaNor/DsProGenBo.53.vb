Imports System
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics

Namespace RenvaNor
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class v_LorvoVexPositionTrnDataTable
            Inherits TypedTableBase(Of v_LorvoVexPositionTrnRow)
            
            ''' <summary>
            ''' DebuggerNonUserCode makes the debugger step over these accessors when Just My Code
            ''' is on. Breakpoints placed inside them are not hit in that mode. GeneratedCode marks
            ''' them as tool output, which code analysis tools use to skip or relax their rules.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranBuyCapitalColumn() As DataColumn
                Get
                    ' This returns the stored DataColumn reference rather than looking a column up
                    ' by ColumnName, so callers keep working if the column's name is changed. The
                    ' value is whatever was assigned to the field, and Nothing if it never was.
                    ' The same holds for every column property below.
                    Return Me.columnTranBuyCapital
                End Get
            End Property
            
            ''' <summary>
            ''' Every getter in this run is a single field read, with no search through Columns and
            ''' no allocation, so calling it inside a loop over many rows costs about the same as
            ''' keeping the reference in a local variable first.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccCapitalColumn() As DataColumn
                Get
                    ' The same DataColumn object comes back on every call, so a ColumnChanging or
                    ' ColumnChanged handler can test DataColumnChangeEventArgs.Column against it
                    ' with Is and react only to edits of this one column.
                    Return Me.columnAccCapital
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranIncomeColumn() As DataColumn
                Get
                    ' The object returned is the table's own column, not a copy, so setting
                    ' ReadOnly, AllowDBNull or DefaultValue on it changes the schema for every
                    ' other user of this table straight away.
                    Return Me.columnTranIncome
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccTIColumn() As DataColumn
                Get
                    ' Passing this column to DataRow.IsNull lets a caller test a row for DBNull
                    ' before reading it, which avoids a failed conversion when the value is
                    ' missing.
                    Return Me.columnAccTI
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranGainsColumn() As DataColumn
                Get
                    ' A DataColumn belongs to one table instance. Handing this reference to a row
                    ' of another table, including one made by Copy or Clone, makes the row indexer
                    ' throw ArgumentException instead of finding a column with the same name.
                    Return Me.columnTranGains
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccGainColumn() As DataColumn
                Get
                    ' Reading a row through this column with DataRowVersion.Original gives the
                    ' value as of the last AcceptChanges. Comparing that with the current version
                    ' shows whether an edit changed it.
                    Return Me.columnAccGain
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranAmortAccreColumn() As DataColumn
                Get
                    ' TranAmortAccreColumn and AccAmortAccreColumn read two separate fields, and
                    ' nothing in this class keeps their values in step. Code that works on both
                    ' must fetch and handle each one itself.
                    Return Me.columnTranAmortAccre
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccAmortAccreColumn() As DataColumn
                Get
                    Return Me.columnAccAmortAccre
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranExpensesColumn() As DataColumn
                Get
                    ' Select, DataView.RowFilter and Compute take filter strings, not DataColumn
                    ' objects. Callers who build such strings from this property should use its
                    ' ColumnName, so the string follows any rename.
                    Return Me.columnTranExpenses
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccExpensesColumn() As DataColumn
                Get
                    ' There is only a getter, so outside code cannot point this property at
                    ' another column. Only code inside this class can change what it returns, by
                    ' assigning the field.
                    Return Me.columnAccExpenses
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranFXGnLColumn() As DataColumn
                Get
                    ' If this column is removed from Columns, the field still holds the removed
                    ' object and this getter still returns it. Rows of this table then reject it
                    ' with ArgumentException because it no longer belongs to the table.
                    Return Me.columnTranFXGnL
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccFXGnLColumn() As DataColumn
                Get
                    Return Me.columnAccFXGnL
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MarriedDealColumn() As DataColumn
                Get
                    ' Assigning a value to a row through this column raises ColumnChanging before
                    ' the value is stored and ColumnChanged after it, both on this table. A
                    ' handler that throws in ColumnChanging stops the assignment.
                    Return Me.columnMarriedDeal
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BrokerageFeeColumn() As DataColumn
                Get
                    ' A DataView Sort string also takes names, so building it as ColumnName & "
                    ' DESC" from this property keeps the sort valid if the column is renamed.
                    Return Me.columnBrokerageFee
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ClearingFeeColumn() As DataColumn
                Get
                    ' Between BeginEdit and EndEdit, a value stored through this column is held as
                    ' the Proposed version. It becomes Current only at EndEdit, and reading with
                    ' DataRowVersion.Proposed returns it in the meantime.
                    Return Me.columnClearingFee
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StampDutyColumn() As DataColumn
                Get
                    ' A value that cannot be converted to this column's DataType is rejected with
                    ' ArgumentException when it is stored. The row keeps its previous value in
                    ' that case.
                    Return Me.columnStampDuty
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CustodianFeeCCColumn() As DataColumn
                Get
                    ' CustodianFeeCCColumn and CustodianFeeFCColumn differ only in their last
                    ' letters. Picking the wrong one compiles and runs without error and simply
                    ' reads the other column's value, so check which one is meant.
                    Return Me.columnCustodianFeeCC
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CustodianFeeFCColumn() As DataColumn
                Get
                    Return Me.columnCustodianFeeFC
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CustodianCodeColumn() As DataColumn
                Get
                    ' DataRow.SetColumnError and GetColumnError accept this column to attach a
                    ' message to a single cell. Any such error makes the row's HasErrors true
                    ' until ClearErrors is called.
                    Return Me.columnCustodianCode
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CustDebitGLColumn() As DataColumn
                Get
                    ' CustDebitGLColumn and CustCreditGLColumn are two distinct columns with
                    ' near-identical names. Each returns its own field, and a mix-up between them
                    ' is not caught anywhere in this class.
                    Return Me.columnCustDebitGL
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CustCreditGLColumn() As DataColumn
                Get
                    Return Me.columnCustCreditGL
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CustSettleIDColumn() As DataColumn
                Get
                    ' Ordinal on the returned column gives its position in Columns, which is the
                    ' index to use with a row's ItemArray. That position shifts if a column before
                    ' it is removed.
                    Return Me.columnCustSettleID
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CustCurrencyColumn() As DataColumn
                Get
                    Return Me.columnCustCurrency
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SettFlagColumn() As DataColumn
                Get
                    ' Setting Unique to True on this column adds a UniqueConstraint to the table.
                    ' On a table that already holds duplicate values in the column, that
                    ' assignment throws and the constraint is not added.
                    Return Me.columnSettFlag
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ReversalFlagColumn() As DataColumn
                Get
                    Return Me.columnReversalFlag
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TrialBalanceRefColumn() As DataColumn
                Get
                    ' Setting Expression on the returned column turns it into a computed column
                    ' whose values cannot be assigned directly. Every read then evaluates the
                    ' expression against the row.
                    Return Me.columnTrialBalanceRef
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CapProcDateColumn() As DataColumn
                Get
                    ' CapProcDateColumn and ProcessDateColumn are held in separate fields.
                    ' Filtering or sorting on one has no effect on the other.
                    Return Me.columnCapProcDate
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ProcessDateColumn() As DataColumn
                Get
                    Return Me.columnProcessDate
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DealerKeyInDateColumn() As DataColumn
                Get
                    ' DealerKeyInDateColumn and DealerKeyInByColumn form one pair, and
                    ' KeyInDateColumn and KeyInByColumn below form another with overlapping names.
                    ' All four return different fields, so each must be named in full.
                    Return Me.columnDealerKeyInDate
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DealerKeyInByColumn() As DataColumn
                Get
                    Return Me.columnDealerKeyInBy
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FundNameColumn() As DataColumn
                Get
                    Return Me.columnFundName
                End Get
            End Property
            
            ''' <summary>
            ''' StockCurrencyColumn here, FundCurrencyColumn and CustCurrencyColumn are three
            ''' separately held columns. Nothing in this class relates their values to one another.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockCurrencyColumn() As DataColumn
                Get
                    Return Me.columnStockCurrency
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockNameColumn() As DataColumn
                Get
                    Return Me.columnStockName
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PlaceFlagColumn() As DataColumn
                Get
                    Return Me.columnPlaceFlag
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UTFlagColumn() As DataColumn
                Get
                    ' MaxLength on a string column limits stored text. A longer value is rejected
                    ' with an exception when it is assigned through this column.
                    Return Me.columnUTFlag
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FundCurrencyColumn() As DataColumn
                Get
                    Return Me.columnFundCurrency
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SettleTrnAccDtColumn() As DataColumn
                Get
                    Return Me.columnSettleTrnAccDt
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DescriptionColumn() As DataColumn
                Get
                    ' The property name does not have to match ColumnName, so a Select filter must
                    ' use the ColumnName read from this object rather than the property name.
                    Return Me.columnDescription
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CPNameColumn() As DataColumn
                Get
                    Return Me.columnCPName
                End Get
            End Property
            
            ''' <summary>
            ''' The lowercase q prefix is kept in both the property and the field. Visual Basic
            ''' ignores case in identifiers, so adding a member named QCountryColumn to this class
            ''' would clash with this one.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCountryColumn() As DataColumn
                Get
                    Return Me.columnqCountry
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qAssetClassColumn() As DataColumn
                Get
                    Return Me.columnqAssetClass
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qManagerCodeColumn() As DataColumn
                Get
                    Return Me.columnqManagerCode
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PurchaseDateColumn() As DataColumn
                Get
                    ' GetChanges copies the changed rows into a new table with its own column
                    ' objects. This reference does not work with rows of that copy; use that
                    ' table's own columns.
                    Return Me.columnPurchaseDate
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qKLSESectorColumn() As DataColumn
                Get
                    Return Me.columnqKLSESector
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CshTypeDescColumn() As DataColumn
                Get
                    ' CshTypeDescColumn is read the same way as the rest. An accessor returning
                    ' Nothing shows only that its field was never assigned.
                    Return Me.columnCshTypeDesc
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RevDateColumn() As DataColumn
                Get
                    Return Me.columnRevDate
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qIssuerCodeColumn() As DataColumn
                Get
                    ' qIssuerCodeColumn and qManagerCodeColumn above share the q prefix but are
                    ' different columns. Searching for one name will not turn up uses of the
                    ' other.
                    Return Me.columnqIssuerCode
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CrossTradeColumn() As DataColumn
                Get
                    Return Me.columnCrossTrade
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ListedFlagColumn() As DataColumn
                Get
                    Return Me.columnListedFlag
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockCycleColumn() As DataColumn
                Get
                    Return Me.columnStockCycle
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranSCControlColumn() As DataColumn
                Get
                    ' TranSCControlColumn and AccSCControlColumn follow the same pattern of two
                    ' separate fields with no shared logic. Changing one accessor leaves the other
                    ' as it was.
                    Return Me.columnTranSCControl
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccSCControlColumn() As DataColumn
                Get
                    Return Me.columnAccSCControl
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qBankAccNoColumn() As DataColumn
                Get
                    Return Me.columnqBankAccNo
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranPreAcqColumn() As DataColumn
                Get
                    ' TranPreAcqColumn and AccPreAcqColumn likewise return independent fields.
                    ' Code that must treat them together has to handle each one.
                    Return Me.columnTranPreAcq
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccPreAcqColumn() As DataColumn
                Get
                    Return Me.columnAccPreAcq
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property VATColumn() As DataColumn
                Get
                    Return Me.columnVAT
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GSTRevChargeColumn() As DataColumn
                Get
                    Return Me.columnGSTRevCharge
                End Get
            End Property
            
            ''' <summary>
            ''' KLSESectorNameColumn is a different member from qKLSESectorColumn. A search for the
            ''' shorter name will match both, so check which column a caller actually uses.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KLSESectorNameColumn() As DataColumn
                Get
                    Return Me.columnKLSESectorName
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property InternalSectorNameColumn() As DataColumn
                Get
                    ' This is the last column accessor. A column added to the table without a
                    ' matching field and property can still be reached through Columns by name,
                    ' but it has no typed accessor like these.
                    Return Me.columnInternalSectorName
                End Get
            End Property
            
            ''' <summary>
            ''' Browsable(False) keeps Count out of designer property grids. Count stays an ordinary
            ''' public property for code.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Browsable(False)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' This counts every entry in Rows, including rows marked Deleted. Those rows
                    ' stay in the collection until AcceptChanges or RejectChanges runs. Reading
                    ' current column values of such a row throws DeletedRowInaccessibleException,
                    ' so a loop from 0 to Count - 1 through Item should check RowState first. Rows
                    ' created but never added are detached and are not counted.
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Default makes this the class's indexer, so table(i) and table.Item(i) are the same
            ''' call with the same exceptions.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As v_LorvoVexPositionTrnRow
                Get
                    ' Rows(index) throws IndexOutOfRangeException when index is below zero or not
                    ' less than Count, so this never returns Nothing for a missing row. The CType
                    ' cast then requires every entry in Rows to be a v_LorvoVexPositionTrnRow. A
                    ' plain DataRow there would raise InvalidCastException. The index is the
                    ' position in Rows, and no DataView sort or filter on this table changes it.
                    Return CType(Me.Rows(index),v_LorvoVexPositionTrnRow)
                End Get
            End Property
            
            ''' <summary>
            ''' All four row events share one handler type, so a single method with that signature
            ''' can be attached to any or all of them. Handlers see the row while the change is
            ''' still in progress, so a handler that throws propagates the exception to the caller
            ''' that started the change.
            ''' </summary>
            <GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event v_LorvoVexPositionTrnRowChanging As v_LorvoVexPositionTrnRowChangeEventHandler
            
            ''' <summary>
            ''' Handlers attached here should not change the same row again, or the change they make
            ''' can raise the row events once more.
            ''' </summary>
            <GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event v_LorvoVexPositionTrnRowChanged As v_LorvoVexPositionTrnRowChangeEventHandler
            
            ''' <summary>
            ''' A handler that throws here propagates the exception back to the code that started
            ''' the delete.
            ''' </summary>
            <GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event v_LorvoVexPositionTrnRowDeleting As v_LorvoVexPositionTrnRowChangeEventHandler
            
            ''' <summary>
            ''' A handler that reads current column values of a row in Deleted state gets
            ''' DeletedRowInaccessibleException. Values from before the delete can only be read
            ''' through DataRowVersion.Original.
            ''' </summary>
            <GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event v_LorvoVexPositionTrnRowDeleted As v_LorvoVexPositionTrnRowChangeEventHandler
            
            ''' <summary>
            ''' The row passed in must have been made from this table, since a row made by another
            ''' table is rejected. Adding a row already in this table fails rather than making a
            ''' second entry.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addv_LorvoVexPositionTrnRow(ByVal row As v_LorvoVexPositionTrnRow)
                ' Rows.Add throws ArgumentNullException for Nothing. It throws ArgumentException
                ' when the row belongs to another table or is already in this one. It throws
                ' ConstraintException or NoNullAllowedException when the row breaks a key or null
                ' rule of the table, and in that case the row is not added. On success the row
                ' state becomes Added and Count rises by one straight away. For example, a table
                ' holding 3 rows reports 4 after one successful call.
                Me.Rows.Add(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
