Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization
Imports Microsoft.VisualBasic


Namespace RS_WelneRio
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        Partial Public Class v_LorvoVexPositionTrnDataTable
            Inherits Global.System.Data.TypedTableBase(Of v_LorvoVexPositionTrnRow)
            
            ''' <summary>
            ''' Every column property follows this same pattern: it returns the stored field and
            ''' does nothing else. These properties are the cheapest way to address a cell. Indexing
            ''' a row with the DataColumn object, as in row(table.TranBuyCapitalColumn), skips the
            ''' search by name that a string index needs, and it still works after the column's
            ''' caption changes. DebuggerNonUserCode makes the debugger step over these getters.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranBuyCapitalColumn() As Global.System.Data.DataColumn
                Get
                    ' Returns Nothing if the field was never assigned. Passing Nothing as a column
                    ' index to a DataRow throws, so an unset field only shows up when it is first
                    ' used.
                    Return Me.columnTranBuyCapital
                End Get
            End Property
            
            ''' <summary>
            ''' AccCapital is stored in its own field, apart from TranBuyCapital. Nothing in this
            ''' class copies, sums or compares one against the other. A caller that needs the two
            ''' cells to agree has to set both of them.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccCapitalColumn() As Global.System.Data.DataColumn
                Get
                    ' The getter builds nothing and hands back the field. Between assignments of
                    ' that field, every call returns the same DataColumn reference, so columns can
                    ' be compared with Is.
                    Return Me.columnAccCapital
                End Get
            End Property
            
            ''' <summary>
            ''' The caller gets the table's own live column object, not a copy. Setting a property
            ''' on it, such as DefaultValue or AllowDBNull, changes the rule for every row of this
            ''' table, including rows added afterwards.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranIncomeColumn() As Global.System.Data.DataColumn
                Get
                    ' row(TranIncomeColumn) works only on rows of this table instance. A DataRow
                    ' throws ArgumentException when it is given a column that belongs to another
                    ' table. That includes a table made by Clone or Copy, which builds its own
                    ' column objects.
                    Return Me.columnTranIncome
                End Get
            End Property
            
            ''' <summary>
            ''' ReadOnly removes only the property setter, so callers cannot replace the reference.
            ''' They can still change the column object it points to.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccTIColumn() As Global.System.Data.DataColumn
                Get
                    ' To test for an empty cell, use row.IsNull(AccTIColumn). Reading
                    ' row(AccTIColumn) on an empty cell yields DBNull.Value, which is not Nothing
                    ' and fails a direct numeric conversion such as CDec.
                    Return Me.columnAccTI
                End Get
            End Property
            
            ''' <summary>
            ''' TranGains is reached only through this getter. Under Option Strict Off,
            ''' row(TranGainsColumn) returns Object, and any arithmetic on it binds late at run
            ''' time. A type mismatch therefore shows up as an exception while running, not as a
            ''' build error.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranGainsColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTranGains
                End Get
            End Property
            
            ''' <summary>
            ''' AccGain is an independent column. Writing a value under TranGains leaves this cell
            ''' untouched, and the reverse is also true.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccGainColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAccGain
                End Get
            End Property
            
            ''' <summary>
            ''' When a cell is written through this column, the value is checked against the
            ''' column's DataType. A value that cannot be converted makes the DataRow setter throw
            ''' ArgumentException, and the row keeps its old value.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranAmortAccreColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTranAmortAccre
                End Get
            End Property
            
            ''' <summary>
            ''' Reading row(AccAmortAccreColumn, DataRowVersion.Original) returns the value the row
            ''' had before the edits since the last AcceptChanges. The plain indexer returns the
            ''' current value. Comparing the two shows whether this cell was changed.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccAmortAccreColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAccAmortAccre
                End Get
            End Property
            
            ''' <summary>
            ''' TranExpenses and AccExpenses are kept in separate fields, and this class does no
            ''' arithmetic between them.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranExpensesColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTranExpenses
                End Get
            End Property
            
            ''' <summary>
            ''' The property does only a field read, so calling it inside a loop over many rows
            ''' costs almost nothing. Caching it in a local variable changes nothing about the
            ''' result.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccExpensesColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAccExpenses
                End Get
            End Property
            
            ''' <summary>
            ''' TranFXGnL and AccFXGnL are separate columns. Nothing here converts amounts between
            ''' currencies or links these cells to the currency columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranFXGnLColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTranFXGnL
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccFXGnLColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAccFXGnL
                End Get
            End Property
            
            ''' <summary>
            ''' MarriedDeal is exposed like every other column. The kind of value it holds is set by
            ''' the column's DataType, which this getter neither sets nor checks.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MarriedDealColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMarriedDeal
                End Get
            End Property
            
            ''' <summary>
            ''' BrokerageFee, ClearingFee and StampDuty are three separate columns, and this class
            ''' computes no total over them. For example, fees of 10, 2 and 1 come to 13 only after
            ''' the caller adds the three cells, each of which must first be tested for DBNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BrokerageFeeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBrokerageFee
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ClearingFeeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnClearingFee
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StampDutyColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnStampDuty
                End Get
            End Property
            
            ''' <summary>
            ''' CustodianFeeCC and CustodianFeeFC are two independent columns. Neither is derived
            ''' from the other here, so setting one leaves the other as it was.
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
            ''' CustodianCode is a plain column. Reading it does no lookup against any other table,
            ''' and the code is not checked for validity.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CustodianCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCustodianCode
                End Get
            End Property
            
            ''' <summary>
            ''' CustDebitGL and CustCreditGL are separate cells. No rule here keeps them different
            ''' from each other or keeps either one filled.
            ''' </summary>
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
            
            ''' <summary>
            ''' CustSettleID is not marked as a key by this getter. Whether duplicate values are
            ''' rejected depends only on a unique constraint or primary key set on the table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CustSettleIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCustSettleID
                End Get
            End Property
            
            ''' <summary>
            ''' CustCurrency is not compared with StockCurrency or FundCurrency anywhere in this
            ''' class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CustCurrencyColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCustCurrency
                End Get
            End Property
            
            ''' <summary>
            ''' SettFlag is addressed like any other column. Its values are not interpreted here, so
            ''' testing it for a particular value is up to the caller.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SettFlagColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSettFlag
                End Get
            End Property
            
            ''' <summary>
            ''' The reversal flag is read through this column object like any other column. No value
            ''' here is special-cased, so a null cell stays DBNull and is not treated as false.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ReversalFlagColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnReversalFlag
                End Get
            End Property
            
            ''' <summary>
            ''' TrialBalanceRef is returned as a column object only. Reading its value needs a row,
            ''' for example table(0)(table.TrialBalanceRefColumn), which throws on an empty table
            ''' because index 0 does not exist.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TrialBalanceRefColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTrialBalanceRef
                End Get
            End Property
            
            ''' <summary>
            ''' CapProcDate and ProcessDate are separate columns. No ordering between the two dates
            ''' is enforced in this class.
            ''' </summary>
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
            ''' DealerKeyInDate and DealerKeyInBy form one pair of columns, and KeyInDate and
            ''' KeyInBy (below) form another. Setting a value in one pair does not fill or change
            ''' the other.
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
            ''' If the table defines a MaxLength for FundName, writing a longer string through this
            ''' column throws ArgumentException. With no MaxLength set, any length is accepted.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FundNameColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFundName
                End Get
            End Property
            
            ''' <summary>
            ''' StockCurrency is not checked against FundCurrency or CustCurrency. Rows whose
            ''' currencies differ are stored without complaint.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockCurrencyColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnStockCurrency
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockNameColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnStockName
                End Get
            End Property
            
            ''' <summary>
            ''' PlaceFlag is read like any other cell. A DBNull value is returned as DBNull, not as
            ''' a default flag value.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PlaceFlagColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPlaceFlag
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UTFlagColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUTFlag
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FundCurrencyColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFundCurrency
                End Get
            End Property
            
            ''' <summary>
            ''' SettleTrnAccDt is an independent date column. Nothing here ties it to ProcessDate or
            ''' CapProcDate.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SettleTrnAccDtColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSettleTrnAccDt
                End Get
            End Property
            
            ''' <summary>
            ''' Description and CshTypeDesc are separate text columns. Neither is derived from the
            ''' other in this class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDescription
                End Get
            End Property
            
            ''' <summary>
            ''' CPName is a plain text column. No lookup is made against another table when it is
            ''' read, and no trimming or case change is applied to it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CPNameColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCPName
                End Get
            End Property
            
            ''' <summary>
            ''' qCountry, qAssetClass and qManagerCode are plain columns. Reading one of them does
            ''' no join or lookup.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCountryColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqCountry
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qAssetClassColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqAssetClass
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qManagerCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqManagerCode
                End Get
            End Property
            
            ''' <summary>
            ''' Sort or filter strings for a DataView should use PurchaseDateColumn.ColumnName
            ''' rather than a typed literal. A renamed column is then picked up, and a misspelled
            ''' name cannot cause a failure at run time.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PurchaseDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPurchaseDate
                End Get
            End Property
            
            ''' <summary>
            ''' qKLSESector and KLSESectorName are stored separately. Nothing here fills the name
            ''' from the value in qKLSESector.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qKLSESectorColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqKLSESector
                End Get
            End Property
            
            ''' <summary>
            ''' CshTypeDesc is returned untouched. Its text is not derived from any other column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CshTypeDescColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCshTypeDesc
                End Get
            End Property
            
            ''' <summary>
            ''' RevDate and ReversalFlag are separate columns. Setting one does not set, clear or
            ''' check the other.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RevDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRevDate
                End Get
            End Property
            
            ''' <summary>
            ''' qIssuerCode is a plain column, and no issuer table is consulted when it is read.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qIssuerCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqIssuerCode
                End Get
            End Property
            
            ''' <summary>
            ''' CrossTrade, ListedFlag, PlaceFlag and UTFlag are independent flag columns. No
            ''' combination of them is ruled out here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CrossTradeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCrossTrade
                End Get
            End Property
            
            ''' <summary>
            ''' ListedFlag carries no default value in this getter. Any default comes from the
            ''' column's DefaultValue, which applies only to rows created after it is set.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ListedFlagColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnListedFlag
                End Get
            End Property
            
            ''' <summary>
            ''' StockCycle is returned like every other column, and its values are not checked
            ''' against any list here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockCycleColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnStockCycle
                End Get
            End Property
            
            ''' <summary>
            ''' TranSCControl and AccSCControl are kept in separate fields. No rule in this class
            ''' links their values.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranSCControlColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTranSCControl
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccSCControlColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAccSCControl
                End Get
            End Property
            
            ''' <summary>
            ''' qBankAccNo is returned as a column object. Its text is not masked, formatted or
            ''' validated when it is read.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qBankAccNoColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqBankAccNo
                End Get
            End Property
            
            ''' <summary>
            ''' TranPreAcq and AccPreAcq are independent cells. Writing one leaves the other
            ''' unchanged.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranPreAcqColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTranPreAcq
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccPreAcqColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAccPreAcq
                End Get
            End Property
            
            ''' <summary>
            ''' VAT and GSTRevCharge are separate tax columns. No total is calculated from them in
            ''' this class, so a caller that needs one combined tax figure must add the two itself.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property VATColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnVAT
                End Get
            End Property
            
            ''' <summary>
            ''' GSTRevCharge is read separately from VAT. For example, VAT 6 and GSTRevCharge 4 give
            ''' a combined 10 only if the caller tests both cells for DBNull and then adds them,
            ''' because DBNull cannot take part in numeric addition.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GSTRevChargeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnGSTRevCharge
                End Get
            End Property
            
            ''' <summary>
            ''' KLSESectorName and InternalSectorName are two independent text columns. Neither one
            ''' is copied from the other here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KLSESectorNameColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnKLSESectorName
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property InternalSectorNameColumn() As Global.System.Data.DataColumn
                Get
                    ' InternalSectorName is returned the same way as every column above. If the
                    ' field has not been assigned, the Nothing result fails only when it is later
                    ' used as an index.
                    Return Me.columnInternalSectorName
                End Get
            End Property
            
            ''' <summary>
            ''' Count is the same as Rows.Count and adds no filtering. Rows that are marked deleted
            ''' but not yet removed by AcceptChanges are still counted, so a loop from 0 to Count -
            ''' 1 can reach deleted rows. On an empty table the result is zero. Browsable(false)
            ''' keeps this property out of designer property lists and has no effect at run time.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' The value is read live on every call, so it goes up after each Add and down
                    ' only when rows are really removed from the collection.
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Default indexer, so callers can write table(i) instead of table.Item(i). Valid
            ''' indexes run from 0 to Count - 1. Any other index makes the underlying
            ''' DataRowCollection throw IndexOutOfRangeException, and an empty table has no valid
            ''' index. A row that has been deleted but not yet accepted is still returned here, and
            ''' reading its current field values throws DeletedRowInaccessibleException. Check
            ''' RowState, or read DataRowVersion.Original, before using such a row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As v_LorvoVexPositionTrnRow
                Get
                    ' The CType cast throws InvalidCastException if the row stored at this
                    ' position is not a v_LorvoVexPositionTrnRow. Nothing is converted or copied: the
                    ' caller gets the same row object the table holds, so edits to it change the
                    ' table.
                    Return CType(Me.Rows(index),v_LorvoVexPositionTrnRow)
                End Get
            End Property
            
            ''' <summary>
            ''' All four row events share the v_LorvoVexPositionTrnRowChangeEventHandler delegate, so
            ''' one handler method with that signature can be attached to any of them. A handler
            ''' that needs to tell them apart must look at the event arguments it is given, not at
            ''' the delegate type.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event v_LorvoVexPositionTrnRowChanging As v_LorvoVexPositionTrnRowChangeEventHandler
            
            ''' <summary>
            ''' Each handler attached with AddHandler is held by this table until RemoveHandler
            ''' detaches it. As long as the table is reachable, the object that owns the handler
            ''' stays reachable too.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event v_LorvoVexPositionTrnRowChanged As v_LorvoVexPositionTrnRowChangeEventHandler
            
            ''' <summary>
            ''' Deleting sits beside Changing, and Deleted beside Changed, so handlers that must see
            ''' every row change attach to all four events, not just the two Changed ones.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event v_LorvoVexPositionTrnRowDeleting As v_LorvoVexPositionTrnRowChangeEventHandler
            
            ''' <summary>
            ''' The Deleted event uses the same delegate as the other three. After a delete, the
            ''' row's current values cannot be read until AcceptChanges or RejectChanges, so a
            ''' handler that needs them should read DataRowVersion.Original.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event v_LorvoVexPositionTrnRowDeleted As v_LorvoVexPositionTrnRowChangeEventHandler
            
            ''' <summary>
            ''' Appends a row the caller has already built. The row must be detached and created by
            ''' this table, normally through its NewRow method. The underlying DataRowCollection.Add
            ''' throws ArgumentNullException for Nothing and ArgumentException for a row that
            ''' already belongs to this or another table, so the same row cannot be added twice. It
            ''' throws ConstraintException or NoNullAllowedException when the row breaks a
            ''' constraint set on the table. Rows with identical values are not rejected unless a
            ''' unique constraint covers them. Overloads lets methods with other parameter lists
            ''' share this name.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addv_LorvoVexPositionTrnRow(ByVal row As v_LorvoVexPositionTrnRow)
                ' On success the row's RowState becomes Added and it takes the last position, so
                ' Item(Count - 1) returns it until more rows are added.
                Me.Rows.Add(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
