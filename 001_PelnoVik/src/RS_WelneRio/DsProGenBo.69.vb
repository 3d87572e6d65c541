Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace RS_WelneRio
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class pLorvoVexPositionMstHstSelectMstNProdDetailDataTable
            Inherits TypedTableBase(Of pLorvoVexPositionMstHstSelectMstNProdDetailRow)
            
            
            
            
            
            ''' <summary>
            ''' Column properties return the DataColumn object, not a cell value. Passing it to
            ''' row(column) or row.IsNull(column) avoids name strings, which a renamed column would
            ''' only break at run time. DebuggerNonUserCode lets the debugger step over these
            ''' members when Just My Code is on.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As DataColumn
                Get
                    ' The field is returned without a check, so this yields Nothing whenever the
                    ' field has not been assigned. The failure then surfaces at the row access
                    ' that uses it, not here.
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            ''' <summary>
            ''' KeyInByColumn and Sec_KeyInByColumn are separate DataColumn objects. A row read
            ''' through one never returns the other's value, so picking the wrong property reads a
            ''' different field and raises no error.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As DataColumn
                Get
                    ' The indexer row(column) checks that the column belongs to the row's own
                    ' table and throws ArgumentException otherwise. This object therefore works
                    ' only with rows of this table instance, not with rows of another instance of
                    ' the same table type.
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            ''' <summary>
            ''' Sec_qStockCode uses only letters, digits and underscores, so it can stand bare in a
            ''' Select or RowFilter expression. A ColumnName containing spaces or symbols would need
            ''' square brackets around it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Sec_qStockCodeColumn() As DataColumn
                Get
                    ' Setting a cell through any column raises the table's ColumnChanging and
                    ' ColumnChanged events, and their e.Column is that same DataColumn object. A
                    ' handler can therefore test e.Column Is qStockCode-style properties such as
                    ' this one by reference instead of comparing names.
                    Return Me.columnSec_qStockCode
                End Get
            End Property
            
            ''' <summary>
            ''' row(qEqtLinkColumn) returns Object. Under Option Strict Off, late-bound arithmetic
            ''' on it compiles, but row(qEqtLinkColumn) + 1 throws InvalidCastException at run time
            ''' when the cell holds DBNull.Value.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qEqtLinkColumn() As DataColumn
                Get
                    ' The same object comes back on every call until the field is reassigned. It
                    ' can be read once into a local before a loop over many rows instead of being
                    ' fetched again for each row.
                    Return Me.columnqEqtLink
                End Get
            End Property
            
            ''' <summary>
            ''' String comparisons in filter expressions follow DataTable.CaseSensitive, which is
            ''' False by default. So qBndLink = 'abc' also matches a cell holding ABC unless the
            ''' table is switched to case-sensitive.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qBndLinkColumn() As DataColumn
                Get
                    Return Me.columnqBndLink
                End Get
            End Property
            
            ''' <summary>
            ''' A string literal in a filter on this column goes in single quotes, and any quote
            ''' inside the value is doubled, so the value A'B is written 'A''B'. An undoubled quote
            ''' makes the expression fail to parse.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCshLinkColumn() As DataColumn
                Get
                    Return Me.columnqCshLink
                End Get
            End Property
            
            ''' <summary>
            ''' row(qDerLinkColumn, DataRowVersion.Original) returns the value as it stood at the
            ''' last AcceptChanges. A row that was added and not yet accepted has no Original
            ''' version, so that read throws VersionNotFoundException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qDerLinkColumn() As DataColumn
                Get
                    ' RejectChanges puts the current value back to the Original one. AcceptChanges
                    ' does the reverse and makes the current value the new Original.
                    Return Me.columnqDerLink
                End Get
            End Property
            
            ''' <summary>
            ''' Assigning ISINCode on an Unchanged row moves its RowState to Modified, while an
            ''' Added row stays Added. GetChanges and any code that filters on RowState act on that
            ''' change.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ISINCodeColumn() As DataColumn
                Get
                    ' If MaxLength is set on a string column, assigning a longer string throws
                    ' ArgumentException. The default of -1 sets no limit.
                    Return Me.columnISINCode
                End Get
            End Property
            
            ''' <summary>
            ''' The cell accepts only values that convert to the column's DataType; assigning
            ''' anything else throws ArgumentException. The property carries no type of its own, so
            ''' read qAssetClassColumn.DataType before writing a value of another type.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qAssetClassColumn() As DataColumn
                Get
                    Return Me.columnqAssetClass
                End Get
            End Property
            
            ''' <summary>
            ''' Caption starts out equal to ColumnName, and bound grids use it as the header text.
            ''' Changing StockNameColumn.Caption relabels a grid without affecting expressions,
            ''' which still go by ColumnName.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockNameColumn() As DataColumn
                Get
                    Return Me.columnStockName
                End Get
            End Property
            
            ''' <summary>
            ''' Expression functions count characters from 1. For example, Substring(Description, 1,
            ''' 3) on a cell holding ABCDE returns ABC, and Len(Trim(Description)) ignores
            ''' surrounding spaces.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DescriptionColumn() As DataColumn
                Get
                    Return Me.columnDescription
                End Get
            End Property
            
            ''' <summary>
            ''' In a LIKE filter, * or % may appear only at the start or end of the pattern.
            ''' Sec_qProductType LIKE 'AB*' is accepted, while a wildcard in the middle makes
            ''' evaluation throw.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Sec_qProductTypeColumn() As DataColumn
                Get
                    Return Me.columnSec_qProductType
                End Get
            End Property
            
            ''' <summary>
            ''' DataTable.Compute with Sum over a numeric column skips DBNull cells. Over the values
            ''' 2.5, DBNull and 1.5 it returns 4, so empty cells neither fail the sum nor count as
            ''' zero.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property IssuedSizeColumn() As DataColumn
                Get
                    Return Me.columnIssuedSize
                End Get
            End Property
            
            ''' <summary>
            ''' The expression operator IN tests against a list. qIssuerCode IN ('A', 'B') keeps
            ''' rows holding either value, and a DBNull cell matches neither.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qIssuerCodeColumn() As DataColumn
                Get
                    Return Me.columnqIssuerCode
                End Get
            End Property
            
            ''' <summary>
            ''' In an expression, IsNull(qKLSESector, '') replaces DBNull with the second argument.
            ''' A comparison on the result then needs no separate null test.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qKLSESectorColumn() As DataColumn
                Get
                    Return Me.columnqKLSESector
                End Get
            End Property
            
            ''' <summary>
            ''' DataView.ToTable(True, "Sec_qIntSector") goes by ColumnName and returns one row for
            ''' each distinct value of this column, duplicates removed.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Sec_qIntSectorColumn() As DataColumn
                Get
                    Return Me.columnSec_qIntSector
                End Get
            End Property
            
            ''' <summary>
            ''' When AllowDBNull is False on this column, assigning DBNull.Value throws
            ''' NoNullAllowedException. Reading qAssetAccTypeColumn.AllowDBNull tells callers
            ''' whether an empty cell can occur at all.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qAssetAccTypeColumn() As DataColumn
                Get
                    Return Me.columnqAssetAccType
                End Get
            End Property
            
            ''' <summary>
            ''' Merge, ImportRow and loading from a data reader match columns by ColumnName, not by
            ''' this object. A source column carrying another name leaves this cell unfilled.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockCurrencyColumn() As DataColumn
                Get
                    Return Me.columnStockCurrency
                End Get
            End Property
            
            ''' <summary>
            ''' Columns.Remove on this column detaches it and sets its Table to Nothing. The
            ''' property still returns the detached object, and any row access with it then throws
            ''' ArgumentException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCountryIDColumn() As DataColumn
                Get
                    Return Me.columnqCountryID
                End Get
            End Property
            
            ''' <summary>
            ''' A cast such as CBool(row(InactiveColumn)) throws InvalidCastException when the cell
            ''' is DBNull. The result type also depends on InactiveColumn.DataType, which the
            ''' property does not fix.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property InactiveColumn() As DataColumn
                Get
                    Return Me.columnInactive
                End Get
            End Property
            
            ''' <summary>
            ''' Ordinal is this column's position in Columns, and row.ItemArray lists its values in
            ''' that order. Indexing ItemArray by StockCycleColumn.Ordinal keeps working if the
            ''' column order changes; a hard-coded number does not.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockCycleColumn() As DataColumn
                Get
                    Return Me.columnStockCycle
                End Get
            End Property
            
            ''' <summary>
            ''' NewRow fills each cell with its column's DefaultValue. When that default is DBNull,
            ''' a new row reads as empty in LowCostMV until a value is set.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LowCostMVColumn() As DataColumn
                Get
                    Return Me.columnLowCostMV
                End Get
            End Property
            
            ''' <summary>
            ''' Between BeginEdit and EndEdit, several columns such as ListedFlag can be set before
            ''' constraints are checked at EndEdit. CancelEdit puts back the values held before
            ''' BeginEdit.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ListedFlagColumn() As DataColumn
                Get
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
            ''' KeyInDateColumn and Sec_KeyInDateColumn are separate columns. DateTimeMode decides
            ''' how WriteXml writes their values: Utc and Local add an offset, Unspecified writes
            ''' none.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Sec_KeyInDateColumn() As DataColumn
                Get
                    Return Me.columnSec_KeyInDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Sec_KeyInByColumn() As DataColumn
                Get
                    Return Me.columnSec_KeyInBy
                End Get
            End Property
            
            ''' <summary>
            ''' DataRelation, UniqueConstraint and ForeignKeyConstraint constructors take DataColumn
            ''' objects, which these properties supply. A relation between DEV_qDerTypeColumn and a
            ''' column of another table needs both tables in the same DataSet.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DEV_qDerTypeColumn() As DataColumn
                Get
                    Return Me.columnDEV_qDerType
                End Get
            End Property
            
            ''' <summary>
            ''' Adding a UniqueConstraint on DEV_CPCodeColumn throws at once if existing rows
            ''' already hold duplicate values. After that, a duplicate row is rejected when it is
            ''' added or edited.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DEV_CPCodeColumn() As DataColumn
                Get
                    Return Me.columnDEV_CPCode
                End Get
            End Property
            
            ''' <summary>
            ''' DataTable.Select(filter, sort) returns an array of the rows matching at that moment.
            ''' Rows added or changed afterwards do not appear in that array.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DEV_ExchangeColumn() As DataColumn
                Get
                    Return Me.columnDEV_Exchange
                End Get
            End Property
            
            ''' <summary>
            ''' DEV_MaturityDate, BND_MaturityDate and BND_MaturityDate4NCD are three separate
            ''' columns. A date literal in a filter on any of them is enclosed in # signs.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DEV_MaturityDateColumn() As DataColumn
                Get
                    Return Me.columnDEV_MaturityDate
                End Get
            End Property
            
            ''' <summary>
            ''' WriteXml writes no element for a DBNull cell. When the data is read back,
            ''' DEV_DerTypeDescription is DBNull there, not an empty string, so an empty string and
            ''' a missing value stay distinct.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DEV_DerTypeDescriptionColumn() As DataColumn
                Get
                    Return Me.columnDEV_DerTypeDescription
                End Get
            End Property
            
            ''' <summary>
            ''' Min and Max in Compute compare by the column's DataType. On a string column, the
            ''' order is by text, so 10 sorts before 9.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BND_qRankColumn() As DataColumn
                Get
                    Return Me.columnBND_qRank
                End Get
            End Property
            
            ''' <summary>
            ''' When this column's ReadOnly is True, assigning a value to a row already in the table
            ''' throws ReadOnlyException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BND_SingleIssueColumn() As DataColumn
                Get
                    Return Me.columnBND_SingleIssue
                End Get
            End Property
            
            ''' <summary>
            ''' Convert(BND_Frequency, 'System.Int32') in an expression converts the value row by
            ''' row. A cell whose value cannot be converted makes the whole evaluation throw.
            ''' </summary>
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
                    ' DataTable.Select, Sort and RowFilter expressions go by ColumnName, which can
                    ' differ from this property's name. Building them from
                    ' BND_CouponColumn.ColumnName keeps them in step if the column is renamed.
                    Return Me.columnBND_Coupon
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BND_MaturityDateColumn() As DataColumn
                Get
                    ' A missing value is stored as DBNull.Value, not Nothing. Casting it to a date
                    ' or number throws InvalidCastException, so test with
                    ' row.IsNull(BND_MaturityDateColumn) first.
                    Return Me.columnBND_MaturityDate
                End Get
            End Property
            
            ''' <summary>
            ''' BND_ExcelBasisColumn, BND_HolBasisColumn and CSH_BasisColumn are separate columns. A
            ''' value written through one leaves the others unchanged.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BND_ExcelBasisColumn() As DataColumn
                Get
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
            
            ''' <summary>
            ''' DataView.Sort takes ColumnName followed by ASC or DESC. "BND_Spread DESC" reverses
            ''' the order for this column alone.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BND_SpreadColumn() As DataColumn
                Get
                    Return Me.columnBND_Spread
                End Get
            End Property
            
            ''' <summary>
            ''' BND_LCDAdj and BND_LCD are separate columns. Writing one does not update the other,
            ''' so code that keeps them consistent must set both.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BND_LCDAdjColumn() As DataColumn
                Get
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
            
            ''' <summary>
            ''' The same pairing holds for BND_NCD and BND_NCDAdj: each has its own DataColumn
            ''' object and its own value in every row.
            ''' </summary>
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
                    Return Me.columnBND_MaturityDate4NCD
                End Get
            End Property
            
            ''' <summary>
            ''' A ForeignKeyConstraint on this column checks child values against the parent column
            ''' when EnforceConstraints is True. A value missing from the parent then throws
            ''' InvalidConstraintException.
            ''' </summary>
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
            
            ''' <summary>
            ''' A DataColumn belongs to at most one table. Adding this object to another table's
            ''' Columns throws ArgumentException while it is still attached here.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BND_CreditScoreColumn() As DataColumn
                Get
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
            
            ''' <summary>
            ''' CBool on a string cell accepts True or False in any case, for example, but
            ''' CBool("Y") throws InvalidCastException. This matters only if the column's DataType
            ''' is String.
            ''' </summary>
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
                    Return Me.columnEQT_PaidUpCapital
                End Get
            End Property
            
            ''' <summary>
            ''' EQT_UnitTrustColumn and EQT_PaidUpCapitalColumn are separate columns, and each row
            ''' holds its own value in each.
            ''' </summary>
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
            
            ''' <summary>
            ''' row.IsNull(CSH_qCshTypeColumn) uses the column object directly. It checks the
            ''' current version, so on a Deleted row it throws DeletedRowInaccessibleException
            ''' unless a version argument is passed.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CSH_qCshTypeColumn() As DataColumn
                Get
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
            
            ''' <summary>
            ''' CSH_Basis is the last column property in this class. The table's properties, such as
            ''' Count and Item, follow it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CSH_BasisColumn() As DataColumn
                Get
                    Return Me.columnCSH_Basis
                End Get
            End Property
            
            ''' <summary>
            ''' Browsable(false) keeps Count out of property grids and design-time binding lists, so
            ''' it does not appear there as if it were a column of the table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Rows.Count includes rows marked Deleted until AcceptChanges removes them. A
                    ' loop from 0 to Count - 1 can therefore reach a row whose current values
                    ' throw DeletedRowInaccessibleException, so test RowState first. With 5 rows
                    ' of which 1 is deleted, Count stays 5 until AcceptChanges and then drops to
                    ' 4.
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Default makes table(i) the same call as table.Item(i). The property is read-only, so
            ''' a row cannot be replaced by assigning to an index; change its fields, or add and
            ''' remove rows instead.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pLorvoVexPositionMstHstSelectMstNProdDetailRow
                Get
                    ' The index is a position in Rows, not a key, so it shifts when an earlier row
                    ' is removed. Rows throws IndexOutOfRangeException for an index below zero or
                    ' at Count and above. With 3 rows the valid indexes are 0, 1 and 2, and
                    ' table(3) throws. CType throws InvalidCastException for any row in Rows that
                    ' is not a pLorvoVexPositionMstHstSelectMstNProdDetailRow.
                    Return CType(Me.Rows(index),pLorvoVexPositionMstHstSelectMstNProdDetailRow)
                End Get
            End Property
            
            ''' <summary>
            ''' This accepts only this table's row type. Under this file's Option Strict Off,
            ''' passing a plain DataRow compiles and converts at run time, then throws
            ''' InvalidCastException if the object is some other row type.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub AddpLorvoVexPositionMstHstSelectMstNProdDetailRow(ByVal row As pLorvoVexPositionMstHstSelectMstNProdDetailRow)
                ' Rows.Add throws ArgumentNullException for Nothing. It throws ArgumentException
                ' when the row already belongs to this or another table, so a row must come from
                ' this table's NewRow and be added only once. A broken unique or non-null
                ' constraint on a column also throws; the row is left out and Count is unchanged.
                ' The row is stored as given, not copied, so later edits through the caller's
                ' reference change the table. DataTable supports concurrent reads only, so adding
                ' while other threads read needs a lock that all of them hold.
                Me.Rows.Add(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
