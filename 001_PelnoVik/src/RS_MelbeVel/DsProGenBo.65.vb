Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_MelbeVel
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class pLorvoVexPositionMstHstSelectMstNProdDetailDataTable
            Inherits TypedTableBase(Of pLorvoVexPositionMstHstSelectMstNProdDetailRow)
            
            ''' <summary>
            ''' Each column property returns the DataColumn held in its field, not a lookup by name.
            ''' Indexing a row with that object skips the string search that indexing by column name
            ''' needs. It also keeps working if the column's ColumnName is later changed.
            ''' DebuggerNonUserCode makes the debugger step over these getters.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As DataColumn
                Get
                    ' The getter returns the same DataColumn object on every call, so callers may
                    ' compare it with Is or keep it as a dictionary key. Until the field is
                    ' assigned it holds Nothing, and indexing a row with Nothing throws
                    ' ArgumentNullException instead of reading a value.
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            ''' <summary>
            ''' KeyInBy has a near twin further down, Sec_KeyInByColumn. Both return DataColumn, so
            ''' taking the wrong one compiles and quietly reads or writes the other column.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As DataColumn
                Get
                    ' The result is the live column, not a copy. Setting ReadOnly, AllowDBNull,
                    ' DefaultValue or MaxLength on it changes the column for every row of this
                    ' table and for every other caller.
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            ''' <summary>
            ''' This DataColumn works only with rows of this table. Indexing a row of another table
            ''' with it throws ArgumentException, even when that table has a column with the same
            ''' ColumnName.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Sec_qStockCodeColumn() As DataColumn
                Get
                    ' Select filters, DataView.RowFilter, DataView.Sort and Compute name columns
                    ' by ColumnName text, not by this object. Those strings do not follow a rename
                    ' of the column the way indexing through this property does.
                    Return Me.columnSec_qStockCode
                End Get
            End Property
            
            ''' <summary>
            ''' qEqtLink, qBndLink, qCshLink and qDerLink are four separate columns with parallel
            ''' names. Each getter returns only its own field, so a value written through one is
            ''' never seen through the others.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qEqtLinkColumn() As DataColumn
                Get
                    ' A cell with no value holds DBNull.Value, not Nothing, so test
                    ' row.IsNull(qBndLinkColumn) before converting. Under Option Strict Off a
                    ' direct conversion of DBNull to String or a number compiles and fails only at
                    ' run time with InvalidCastException.
                    Return Me.columnqEqtLink
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qBndLinkColumn() As DataColumn
                Get
                    ' row(qCshLinkColumn, DataRowVersion.Original) returns the value as of the
                    ' last AcceptChanges. A row still in the Added state has no Original version,
                    ' and asking for it throws VersionNotFoundException.
                    Return Me.columnqBndLink
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCshLinkColumn() As DataColumn
                Get
                    ' SetColumnError and GetColumnError accept this object as well, so an error
                    ' text can be tied to the column without its name. Once any column error is
                    ' set, the row's HasErrors becomes True, and ClearErrors resets it.
                    Return Me.columnqCshLink
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qDerLinkColumn() As DataColumn
                Get
                    ' ItemArray is ordered by column position. Use Columns.IndexOf(ISINCodeColumn)
                    ' to find this column's slot instead of a fixed index; IndexOf returns -1 for
                    ' a column not in this table.
                    Return Me.columnqDerLink
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ISINCodeColumn() As DataColumn
                Get
                    ' qAssetClass and qAssetAccType are separate columns with similar names. Each
                    ' property returns only its own field.
                    Return Me.columnISINCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qAssetClassColumn() As DataColumn
                Get
                    ' Assigning through this column raises ColumnChanging and then ColumnChanged
                    ' on the table. When the column's MaxLength is above -1, a string longer than
                    ' that limit throws ArgumentException and the cell keeps its old value.
                    Return Me.columnqAssetClass
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockNameColumn() As DataColumn
                Get
                    ' A new row from NewRow takes each column's DefaultValue, and DefaultValue is
                    ' DBNull.Value unless it is set. A fresh row therefore reads DBNull here until
                    ' StockName is assigned.
                    Return Me.columnStockName
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DescriptionColumn() As DataColumn
                Get
                    ' The Sec_ prefixed columns (Sec_qStockCode, Sec_qProductType, Sec_qIntSector,
                    ' Sec_KeyInDate, Sec_KeyInBy) are distinct from the unprefixed columns. Each
                    ' getter returns only the field named after it.
                    Return Me.columnDescription
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Sec_qProductTypeColumn() As DataColumn
                Get
                    ' The column's DataType decides what a cell can hold. For a numeric type,
                    ' assigning "12" is converted and stored as 12, while "abc" throws
                    ' ArgumentException naming the expected type, and the row keeps its old value.
                    Return Me.columnSec_qProductType
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property IssuedSizeColumn() As DataColumn
                Get
                    ' Values read through the row indexer come back as Object. Under Option Strict
                    ' Off, arithmetic or comparison on them is resolved at run time, so a type
                    ' mismatch shows up only when that statement runs.
                    Return Me.columnIssuedSize
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qIssuerCodeColumn() As DataColumn
                Get
                    ' qKLSESector and Sec_qIntSector are two different columns. Reading one
                    ' through the other's property compiles and returns the wrong column's data.
                    Return Me.columnqIssuerCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qKLSESectorColumn() As DataColumn
                Get
                    ' Inside BeginEdit on a row, assignments through this column go to the
                    ' Proposed version. They become Current only at EndEdit, and CancelEdit
                    ' discards them.
                    Return Me.columnqKLSESector
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Sec_qIntSectorColumn() As DataColumn
                Get
                    Return Me.columnSec_qIntSector
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qAssetAccTypeColumn() As DataColumn
                Get
                    ' DataTable.Columns.Contains checks by name only. To confirm that this object
                    ' still belongs to the table, compare its Table property with the table
                    ' itself.
                    Return Me.columnqAssetAccType
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockCurrencyColumn() As DataColumn
                Get
                    ' Wrapping several assignments through these column objects in BeginLoadData
                    ' and EndLoadData suspends constraint checks until EndLoadData. Any violation
                    ' then throws ConstraintException at that point rather than at each
                    ' assignment.
                    Return Me.columnStockCurrency
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCountryIDColumn() As DataColumn
                Get
                    ' A new row reads DBNull here until a value is set, unless DefaultValue is
                    ' set. For example, If row(InactiveColumn) Then on such a row throws
                    ' InvalidCastException, because DBNull cannot become Boolean.
                    Return Me.columnqCountryID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property InactiveColumn() As DataColumn
                Get
                    ' GetChanges copies only Added, Modified and Deleted rows into a new table.
                    ' Column objects from this table must not be used on rows of that copy; use
                    ' the copy's own column properties instead.
                    Return Me.columnInactive
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockCycleColumn() As DataColumn
                Get
                    ' As with every column here, the property gives no type information; the
                    ' value's type comes from the column's DataType. Convert after the IsNull
                    ' check, not before.
                    Return Me.columnStockCycle
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LowCostMVColumn() As DataColumn
                Get
                    ' ListedFlag, IslamicFlag and Inactive are separate columns. A filter on one
                    ' of them in a Select string must spell the column name, because Select does
                    ' not take this object.
                    Return Me.columnLowCostMV
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ListedFlagColumn() As DataColumn
                Get
                    ' row(IslamicFlagColumn, DataRowVersion.Current) equals plain indexing outside
                    ' an edit. During BeginEdit, plain indexing returns the Proposed value
                    ' instead.
                    Return Me.columnListedFlag
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property IslamicFlagColumn() As DataColumn
                Get
                    Return Me.columnIslamicFlag
                End Get
            End Property
            
            ''' <summary>
            ''' This returns Sec_KeyInDate, not KeyInDate. Swapping the two properties compiles and
            ''' runs but silently reads a different column.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Sec_KeyInDateColumn() As DataColumn
                Get
                    ' When the column's DataType is DateTime, its DateTimeMode controls how values
                    ' are adjusted when the DataSet is written to or read from XML. Comparisons
                    ' between date columns should use values read the same way.
                    Return Me.columnSec_KeyInDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Sec_KeyInByColumn() As DataColumn
                Get
                    ' Sec_KeyInBy pairs with KeyInBy in the same way that Sec_KeyInDate pairs with
                    ' KeyInDate. Keep each pair apart when copying values between rows.
                    Return Me.columnSec_KeyInBy
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DEV_qDerTypeColumn() As DataColumn
                Get
                    ' DEV_qDerType, DEV_DerTypeDescription and qDerLink are three distinct
                    ' columns. Each property here returns only its own field.
                    Return Me.columnDEV_qDerType
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DEV_CPCodeColumn() As DataColumn
                Get
                    ' DEV_CPCode and CSH_qCPCode are separate columns despite the shared CPCode in
                    ' their names. A value written through one is not visible through the other.
                    Return Me.columnDEV_CPCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DEV_ExchangeColumn() As DataColumn
                Get
                    Return Me.columnDEV_Exchange
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DEV_MaturityDateColumn() As DataColumn
                Get
                    ' Three maturity columns exist: DEV_MaturityDate, BND_MaturityDate and
                    ' BND_MaturityDate4NCD. Each property returns only its own field, so pick the
                    ' property, not a name match.
                    Return Me.columnDEV_MaturityDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DEV_DerTypeDescriptionColumn() As DataColumn
                Get
                    Return Me.columnDEV_DerTypeDescription
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BND_qRankColumn() As DataColumn
                Get
                    Return Me.columnBND_qRank
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BND_SingleIssueColumn() As DataColumn
                Get
                    ' With Option Strict Off, comparing a cell read through this column with =
                    ' against a number or string is resolved at run time. A DBNull cell makes that
                    ' comparison throw or give an unexpected result, so check IsNull first.
                    Return Me.columnBND_SingleIssue
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BND_FrequencyColumn() As DataColumn
                Get
                    Return Me.columnBND_Frequency
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BND_CouponColumn() As DataColumn
                Get
                    ' Setting DefaultValue on this column affects only rows created afterwards.
                    ' Rows that already exist keep whatever they hold.
                    Return Me.columnBND_Coupon
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BND_MaturityDateColumn() As DataColumn
                Get
                    Return Me.columnBND_MaturityDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BND_ExcelBasisColumn() As DataColumn
                Get
                    ' BND_ExcelBasis, BND_HolBasis and CSH_Basis are three separate columns. Each
                    ' getter returns its own field only.
                    Return Me.columnBND_ExcelBasis
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BND_HolBasisColumn() As DataColumn
                Get
                    Return Me.columnBND_HolBasis
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BND_SpreadColumn() As DataColumn
                Get
                    Return Me.columnBND_Spread
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BND_LCDAdjColumn() As DataColumn
                Get
                    ' BND_LCDAdj and BND_LCD, like BND_NCDAdj and BND_NCD, are distinct columns.
                    ' Writing to the Adj column leaves the plain one unchanged, and the reverse
                    ' holds too.
                    Return Me.columnBND_LCDAdj
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BND_NCDAdjColumn() As DataColumn
                Get
                    Return Me.columnBND_NCDAdj
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BND_LCDColumn() As DataColumn
                Get
                    Return Me.columnBND_LCD
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BND_NCDColumn() As DataColumn
                Get
                    Return Me.columnBND_NCD
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BND_MaturityDate4NCDColumn() As DataColumn
                Get
                    ' BND_MaturityDate4NCD is its own column, separate from BND_MaturityDate. Code
                    ' that reads one does not see updates made to the other.
                    Return Me.columnBND_MaturityDate4NCD
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BND_qBondTypeColumn() As DataColumn
                Get
                    Return Me.columnBND_qBondType
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BND_SpecialValuationColumn() As DataColumn
                Get
                    Return Me.columnBND_SpecialValuation
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BND_CreditScoreColumn() As DataColumn
                Get
                    ' Setting the column's Expression turns it into a computed, read-only column.
                    ' Assigning to it then throws, so check Expression before writing.
                    Return Me.columnBND_CreditScore
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BND_TermColumn() As DataColumn
                Get
                    Return Me.columnBND_Term
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BND_SecuredFlagColumn() As DataColumn
                Get
                    Return Me.columnBND_SecuredFlag
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EQT_PaidUpCapitalColumn() As DataColumn
                Get
                    ' EQT_PaidUpCapital and EQT_UnitTrust are separate columns. Each property
                    ' returns only the field named after it.
                    Return Me.columnEQT_PaidUpCapital
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EQT_UnitTrustColumn() As DataColumn
                Get
                    Return Me.columnEQT_UnitTrust
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CSH_qCPCodeColumn() As DataColumn
                Get
                    Return Me.columnCSH_qCPCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CSH_qCshTypeColumn() As DataColumn
                Get
                    ' CSH_qCshType and qCshLink are different columns. Reading one through the
                    ' other's property compiles and silently returns the wrong data.
                    Return Me.columnCSH_qCshType
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CSH_ForeignBnkColumn() As DataColumn
                Get
                    Return Me.columnCSH_ForeignBnk
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CSH_BasisColumn() As DataColumn
                Get
                    ' CSH_Basis is the last column property before Count, and like the others it
                    ' returns the stored field without any lookup or check.
                    Return Me.columnCSH_Basis
                End Get
            End Property
            
            ''' <summary>
            ''' Delete on an Added row removes it from Rows at once, while Delete on an Unchanged or
            ''' Modified row only marks it. For example, with one Added and two Unchanged rows,
            ''' deleting all three leaves Count at 2; AcceptChanges then makes it 0, whereas
            ''' RejectChanges restores the two rows as live.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(False)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' This counts every entry in Rows, including rows marked Deleted that
                    ' AcceptChanges has not yet removed. It can therefore be larger than the
                    ' number of live rows, and a loop over Item up to Count can meet deleted rows.
                    ' It is 0 for an empty table and is read fresh on each call, never cached.
                    ' Browsable(False) keeps it out of designer property grids.
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Delete shifts indexes only for Added rows, so a forward loop that deletes through
            ''' Item can skip rows. With three Added rows, deleting Item(0) moves the next row to 0;
            ''' the loop then deletes Item(1), which was the third row, and Item(2) throws because
            ''' Count is 1. Loop from Count - 1 down to 0 instead.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Default Public ReadOnly Property Item(ByVal index As Integer) As pLorvoVexPositionMstHstSelectMstNProdDetailRow
                Get
                    ' The cast succeeds only when the stored row is a
                    ' pLorvoVexPositionMstHstSelectMstNProdDetailRow. Any plain DataRow that reaches
                    ' Rows throws InvalidCastException here. The index must run from 0 to Count -
                    ' 1; anything else throws IndexOutOfRangeException from the Rows collection. A
                    ' row marked Deleted stays in Rows until AcceptChanges, so the row returned
                    ' may be one whose current values throw DeletedRowInaccessibleException when
                    ' read. Check RowState before reading its fields.
                    Return CType(Me.Rows(index),pLorvoVexPositionMstHstSelectMstNProdDetailRow)
                End Get
            End Property
            
            ''' <summary>
            ''' All four row events share one handler type, so a single method can be attached to
            ''' several of them. That method must track which event it was attached to, because the
            ''' handler type alone does not say. Declaring an event does not raise it; a handler
            ''' runs only when RaiseEvent names that event.
            ''' </summary>
            ''' <summary>
            ''' A handler here that reads a row whose RowState is Deleted must ask for
            ''' DataRowVersion.Original. The current version of a deleted row throws on every field.
            ''' </summary>
            ''' <summary>
            ''' Overloads lets this method sit beside other
            ''' AddpLorvoVexPositionMstHstSelectMstNProdDetailRow signatures, with the caller's
            ''' argument types choosing between them. This form takes a row that already exists.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpLorvoVexPositionMstHstSelectMstNProdDetailRow(ByVal row As pLorvoVexPositionMstHstSelectMstNProdDetailRow)
                ' The row passed in must not already belong to a table. DataRowCollection.Add
                ' throws ArgumentNullException for Nothing, and ArgumentException for a row
                ' already in this table or in another one. Create it with this table's NewRow so
                ' its columns match these. Adding moves the row from Detached to Added. Any unique
                ' or not-null constraints on the columns are checked at this call, so a row that
                ' breaks one throws and is not added.
                Me.Rows.Add(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
