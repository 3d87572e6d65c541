Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Runtime.Serialization
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace RS_Transaction
    
    Partial Public Class DsProEqtBo
        Inherits DataSet
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        Partial Public Class TmpCorpEventDataTable
            Inherits TypedTableBase(Of TmpCorpEventRow)
            
            ''' <summary>
            ''' These fields hold references to this table's columns. They are set by InitClass when
            ''' columns are created, or by InitVars when columns already exist.
            ''' </summary>
            Private columnqStockCode As DataColumn
            
            ''' <summary>
            ''' Second primary key column: a String at ItemArray index 1. A row cannot be added
            ''' while its value is DBNull.
            ''' </summary>
            Private columnqTrnCode As DataColumn
            
            ''' <summary>
            ''' Third and last primary key column: a String at ItemArray index 2.
            ''' </summary>
            Private columnqFundCode As DataColumn
            
            ''' <summary>
            ''' Non-key String column at index 3. Rows that share a key cannot differ only here,
            ''' because the key is just the stock, transaction and fund codes.
            ''' </summary>
            Private columnqProductType As DataColumn
            
            ''' <summary>
            ''' Date column at index 4, the first of four Date columns that sit next to each other
            ''' at indexes 4 to 7.
            ''' </summary>
            Private columnTradeDate As DataColumn
            
            ''' <summary>
            ''' Date column at index 5.
            ''' </summary>
            Private columnValueDate As DataColumn
            
            ''' <summary>
            ''' Date column at index 6.
            ''' </summary>
            Private columnPayDate As DataColumn
            
            ''' <summary>
            ''' Date column at index 7, the last of the four consecutive Date columns.
            ''' </summary>
            Private columnAccDate As DataColumn
            
            ''' <summary>
            ''' The only Double column, at index 8. Every other numeric column is Decimal.
            ''' </summary>
            Private columnExchgRateSF As DataColumn
            
            ''' <summary>
            ''' Decimal column at index 9, the first of seventeen Decimal columns that run without a
            ''' gap from index 9 to index 25.
            ''' </summary>
            Private columnUnitFaceValue As DataColumn
            
            ''' <summary>
            ''' Decimal column at index 10.
            ''' </summary>
            Private columnCummFV As DataColumn
            
            ''' <summary>
            ''' Decimal column at index 11.
            ''' </summary>
            Private columnBaseMasterUnits As DataColumn
            
            ''' <summary>
            ''' Decimal column at index 12.
            ''' </summary>
            Private columnCostSC As DataColumn
            
            ''' <summary>
            ''' Decimal column at index 13.
            ''' </summary>
            Private columnCostFC As DataColumn
            
            ''' <summary>
            ''' Decimal column at index 14.
            ''' </summary>
            Private columnCummCost As DataColumn
            
            ''' <summary>
            ''' Decimal column at index 15.
            ''' </summary>
            Private columnSCGrossProceed As DataColumn
            
            ''' <summary>
            ''' Decimal column at index 16.
            ''' </summary>
            Private columnSCNetProceed As DataColumn
            
            ''' <summary>
            ''' Decimal column at index 17.
            ''' </summary>
            Private columnBrokerageFee As DataColumn
            
            ''' <summary>
            ''' Decimal column at index 18.
            ''' </summary>
            Private columnClearingFee As DataColumn
            
            ''' <summary>
            ''' Decimal column at index 19.
            ''' </summary>
            Private columnStampDuty As DataColumn
            
            ''' <summary>
            ''' Decimal column at index 20.
            ''' </summary>
            Private columnOtherFee As DataColumn
            
            ''' <summary>
            ''' Decimal column at index 21.
            ''' </summary>
            Private columnVAT As DataColumn
            
            ''' <summary>
            ''' Decimal column at index 22, directly after VAT. The two are distinct columns, and
            ''' swapping their arguments in AddTmpCorpEventRow would not raise any error.
            ''' </summary>
            Private columnVATF As DataColumn
            
            ''' <summary>
            ''' Decimal column at index 23.
            ''' </summary>
            Private columnSalesTax As DataColumn
            
            ''' <summary>
            ''' Decimal column at index 24.
            ''' </summary>
            Private columnCustodianFeeCC As DataColumn
            
            ''' <summary>
            ''' Decimal column at index 25, the last Decimal column.
            ''' </summary>
            Private columnCustodianFeeFC As DataColumn
            
            ''' <summary>
            ''' String column at index 26, limited to 3 characters like qProductType.
            ''' </summary>
            Private columnCustCurrency As DataColumn
            
            ''' <summary>
            ''' String column at index 27. It takes no part in the primary key, so two rows may
            ''' carry the same value here.
            ''' </summary>
            Private columnqEvtDeclareID As DataColumn
            
            ''' <summary>
            ''' Date column at index 28, set apart from the four dates at indexes 4 to 7.
            ''' </summary>
            Private columnKeyInDate As DataColumn
            
            ''' <summary>
            ''' Last column, a String at index 29. The thirty columns therefore occupy ItemArray
            ''' indexes 0 to 29.
            ''' </summary>
            Private columnKeyInBy As DataColumn
            
            ''' <summary>
            ''' Friend scope means only code in the same assembly can build a table this way. The
            ''' source table's columns are not copied, so the caller must add the columns and then
            ''' call InitVars before using any Column property.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                ' Only table-level settings are copied. No columns, rows or constraints are taken
                ' from the source, and the column fields stay Nothing until InitVars runs.
                MyBase.New
                ' Copying the name keeps this table findable under the same key when it is looked
                ' up by name in a DataSet's Tables collection.
                Me.TableName = table.TableName
                ' A table without a DataSet throws a NullReferenceException here. CaseSensitive,
                ' Locale and Namespace are copied only where they differ from the DataSet's.
                ' Leaving them unset lets this table keep following the DataSet's values rather
                ' than pinning its own.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    ' CaseSensitive decides whether the key check treats "ab" and "AB" as the same
                    ' code. Copying the source's differing value keeps duplicate detection the
                    ' same as in the source table.
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by culture name, so two distinct CultureInfo objects for
                ' the same culture count as equal and nothing is copied.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    ' Locale drives culture-aware string comparison and sorting, which include key
                    ' matching for the String key columns.
                    Me.Locale = table.Locale
                End If
                ' Namespace is used when the table is written to or read from XML. A differing
                ' namespace is kept so the XML keeps its qualified element names.
                If (table.Namespace <> table.DataSet.Namespace) Then
                    ' Setting it here fixes the namespace on this table, so a later change to the
                    ' DataSet's namespace no longer reaches it.
                    Me.Namespace = table.Namespace
                End If
                ' Prefix is copied unconditionally, with no comparison against the DataSet, unlike
                ' the three settings above.
                Me.Prefix = table.Prefix
                ' MinimumCapacity only reserves room for rows. It adds no rows, so the new table
                ' starts empty whatever value is copied.
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Deserialization calls this constructor when a serialized TmpCorpEventDataTable is
            ''' being rebuilt. Protected scope keeps ordinary callers from using it directly.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                ' The base constructor restores schema and rows from the serialized data. InitVars
                ' rebinds the column fields to the restored columns by name.
                MyBase.New(info, context)
                ' Rebinding must come after the base constructor, because the columns exist only
                ' once the base has restored them.
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each Column property returns the field set by InitClass or InitVars. It is Nothing
            ''' on an instance where neither has run.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property qStockCodeColumn() As DataColumn
                Get
                    Return Me.columnqStockCode
                End Get
            End Property
            
            ''' <summary>
            ''' Like every Column property here, this one returns the same DataColumn object each
            ''' time. Pass it to a row's indexer to avoid the name lookup that a string index needs.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property qTrnCodeColumn() As DataColumn
                Get
                    ' qTrnCode is part of the primary key. Assigning a new value to it in a row
                    ' that is already in the table checks uniqueness again and throws on a clash.
                    Return Me.columnqTrnCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As DataColumn
                Get
                    ' qFundCode is the last key part. Find matches on all three parts together, so
                    ' a fund code alone finds nothing.
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property qProductTypeColumn() As DataColumn
                Get
                    Return Me.columnqProductType
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property TradeDateColumn() As DataColumn
                Get
                    Return Me.columnTradeDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property ValueDateColumn() As DataColumn
                Get
                    Return Me.columnValueDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property PayDateColumn() As DataColumn
                Get
                    Return Me.columnPayDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property AccDateColumn() As DataColumn
                Get
                    Return Me.columnAccDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property ExchgRateSFColumn() As DataColumn
                Get
                    ' Values in this column are binary floating point, so a rate such as 0.1 is
                    ' stored inexactly. Comparing it for exact equality with a Decimal amount can
                    ' therefore fail.
                    Return Me.columnExchgRateSF
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property UnitFaceValueColumn() As DataColumn
                Get
                    ' Decimal columns keep their values exactly, for example 0.1D stays 0.1.
                    ' Arithmetic between them does not drift the way the Double rate can.
                    Return Me.columnUnitFaceValue
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property CummFVColumn() As DataColumn
                Get
                    Return Me.columnCummFV
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property BaseMasterUnitsColumn() As DataColumn
                Get
                    Return Me.columnBaseMasterUnits
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property CostSCColumn() As DataColumn
                Get
                    Return Me.columnCostSC
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property CostFCColumn() As DataColumn
                Get
                    Return Me.columnCostFC
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property CummCostColumn() As DataColumn
                Get
                    Return Me.columnCummCost
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property SCGrossProceedColumn() As DataColumn
                Get
                    Return Me.columnSCGrossProceed
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property SCNetProceedColumn() As DataColumn
                Get
                    Return Me.columnSCNetProceed
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property BrokerageFeeColumn() As DataColumn
                Get
                    Return Me.columnBrokerageFee
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property ClearingFeeColumn() As DataColumn
                Get
                    Return Me.columnClearingFee
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property StampDutyColumn() As DataColumn
                Get
                    Return Me.columnStampDuty
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property OtherFeeColumn() As DataColumn
                Get
                    Return Me.columnOtherFee
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property VATColumn() As DataColumn
                Get
                    ' VAT and VATF are separate Decimal columns with no relation between them
                    ' enforced by the table. Any link between their values is kept, if at all, by
                    ' the code that fills them.
                    Return Me.columnVAT
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property VATFColumn() As DataColumn
                Get
                    Return Me.columnVATF
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property SalesTaxColumn() As DataColumn
                Get
                    Return Me.columnSalesTax
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property CustodianFeeCCColumn() As DataColumn
                Get
                    Return Me.columnCustodianFeeCC
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property CustodianFeeFCColumn() As DataColumn
                Get
                    Return Me.columnCustodianFeeFC
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property CustCurrencyColumn() As DataColumn
                Get
                    ' CustCurrency shares the 3-character limit with qProductType. A 4-character
                    ' code throws on assignment, whether it is set directly or through ItemArray.
                    Return Me.columnCustCurrency
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property qEvtDeclareIDColumn() As DataColumn
                Get
                    ' This column is not unique, so many rows may refer to the same value. Looking
                    ' rows up by it needs a scan or a Select rather than Find.
                    Return Me.columnqEvtDeclareID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As DataColumn
                Get
                    ' KeyInBy is capped at 20 characters and cannot be left empty as DBNull. An
                    ' empty string is still accepted.
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            ''' <summary>
            ''' Browsable(false) hides Count from design-time property grids. Code can still read it
            ''' like any other property.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
             Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' This counts every row in the collection, including rows marked deleted that
                    ' have not yet been accepted. A count of 0 means the table holds no rows.
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' As the Default property, it lets callers write table(0) instead of table.Item(0).
            ''' For example, table(0) on a table with one row returns that row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As TmpCorpEventRow
                Get
                    ' An index outside 0 to Count minus 1 throws. The row returned may be marked
                    ' deleted, and reading its fields then throws.
                    Return CType(Me.Rows(index),TmpCorpEventRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Row events use one handler type for changing, changed, deleting and deleted.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event TmpCorpEventRowChanging As TmpCorpEventRowChangeEventHandler
            
            ''' <summary>
            ''' Changed, Deleting and Deleted share the handler type declared for Changing, so one
            ''' handler method can be attached to all four events.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event TmpCorpEventRowChanged As TmpCorpEventRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event TmpCorpEventRowDeleting As TmpCorpEventRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event TmpCorpEventRowDeleted As TmpCorpEventRowChangeEventHandler
            
            ''' <summary>
            ''' Use this overload with NewTmpCorpEventRow when a row is filled field by field. Once
            ''' added, the row belongs to this table and cannot be added to another without first
            ''' being removed.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overloads Sub AddTmpCorpEventRow(ByVal row As TmpCorpEventRow)
                ' The row must come from this table's NewRow and must not already be in a table,
                ' or Add throws. Key uniqueness and non-null rules are checked at this point.
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' This overload builds a row, fills it and adds it in one call. It returns the
            ''' attached row so the caller can read it or change it later. Because every parameter
            ''' is a value or a String, there is no way to pass DBNull for a column.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overloads Function AddTmpCorpEventRow( _
                        ByVal qStockCode As String,  _
                        ByVal qTrnCode As String,  _
                        ByVal qFundCode As String,  _
                        ByVal qProductType As String,  _
                        ByVal TradeDate As Date,  _
                        ByVal ValueDate As Date,  _
                        ByVal PayDate As Date,  _
                        ByVal AccDate As Date,  _
                        ByVal ExchgRateSF As Double,  _
                        ByVal UnitFaceValue As Decimal,  _
                        ByVal CummFV As Decimal,  _
                        ByVal BaseMasterUnits As Decimal,  _
                        ByVal CostSC As Decimal,  _
                        ByVal CostFC As Decimal,  _
                        ByVal CummCost As Decimal,  _
                        ByVal SCGrossProceed As Decimal,  _
                        ByVal SCNetProceed As Decimal,  _
                        ByVal BrokerageFee As Decimal,  _
                        ByVal ClearingFee As Decimal,  _
                        ByVal StampDuty As Decimal,  _
                        ByVal OtherFee As Decimal,  _
                        ByVal VAT As Decimal,  _
                        ByVal VATF As Decimal,  _
                        ByVal SalesTax As Decimal,  _
                        ByVal CustodianFeeCC As Decimal,  _
                        ByVal CustodianFeeFC As Decimal,  _
                        ByVal CustCurrency As String,  _
                        ByVal qEvtDeclareID As String,  _
                        ByVal KeyInDate As Date,  _
                        ByVal KeyInBy As String) As TmpCorpEventRow
                ' NewRow attaches the schema but does not add the row, so a failure in either of
                ' the next two steps leaves this table untouched.
                Dim rowTmpCorpEventRow As TmpCorpEventRow = CType(Me.NewRow,TmpCorpEventRow)
                ' The array order must match the column order in InitClass exactly, because
                ' ItemArray assigns by position. Reordering the columns or the parameters without
                ' the other puts values into the wrong columns, or fails the type conversion.
                Dim columnValuesArray() As Object = New Object() {qStockCode, qTrnCode, qFundCode, qProductType, TradeDate, ValueDate, PayDate, AccDate, ExchgRateSF, UnitFaceValue, CummFV, BaseMasterUnits, CostSC, CostFC, CummCost, SCGrossProceed, SCNetProceed, BrokerageFee, ClearingFee, StampDuty, OtherFee, VAT, VATF, SalesTax, CustodianFeeCC, CustodianFeeFC, CustCurrency, qEvtDeclareID, KeyInDate, KeyInBy}
                ' Each value is converted and checked against its column here, before the row
                ' joins the table. A string longer than its MaxLength throws, and the new row
                ' stays detached.
                rowTmpCorpEventRow.ItemArray = columnValuesArray
                ' A stock, transaction and fund code triple already in the table throws a
                ' ConstraintException, and the row is not added.
                Me.Rows.Add(rowTmpCorpEventRow)
                ' The returned row is in the table with its state set to Added until AcceptChanges
                ' is called on it or on the table.
                Return rowTmpCorpEventRow
            End Function
            
            ''' <summary>
            ''' Passing a number of values other than three makes Rows.Find throw. For example,
            ''' Find("X1", "01", "F1") returns the row keyed by those three codes, and Find("X1",
            ''' "02", "F1") returns a different row or Nothing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Function FindByqStockCodeqTrnCodeqFundCode(ByVal qStockCode As String, ByVal qTrnCode As String, ByVal qFundCode As String) As TmpCorpEventRow
                ' Returns Nothing when no row has this key. Values must be given in key order:
                ' stock, transaction, fund. String matching follows the table's CaseSensitive
                ' setting, so with it off, codes differing only in case find the same row.
                Return CType(Me.Rows.Find(New Object() {qStockCode, qTrnCode, qFundCode}),TmpCorpEventRow)
            End Function
            
            ''' <summary>
            ''' Because the base Clone copies constraints, the copy keeps the three-column primary
            ''' key and the same length and null rules. It holds none of the rows.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone builds the copy through CreateInstance and copies the schema but
                ' no rows. InitVars then points the copy's column fields at its own columns
                ' instead of leaving them unset.
                Dim cln As TmpCorpEventDataTable = CType(MyBase.Clone,TmpCorpEventDataTable)
                ' Skipping this call would leave every Column property on the copy returning
                ' Nothing, even though the copy has all thirty columns.
                cln.InitVars
                ' The copy is typed as DataTable to match the base signature, so callers cast it
                ' back to TmpCorpEventDataTable to reach the typed members.
                Return cln
            End Function
            
            ''' <summary>
            ''' The base Clone calls CreateInstance to get the empty table that it then fills with
            ''' schema.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' This must return a TmpCorpEventDataTable; otherwise the cast in Clone fails.
                Return New TmpCorpEventDataTable()
            End Function
            
            ''' <summary>
            ''' The serialization constructor and Clone both call this method after their columns
            ''' already exist. It only reads Columns and never adds a column, so calling it more
            ''' than once is harmless.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Friend Sub InitVars()
                ' Columns are looked up by name, so these names must match the ones in InitClass.
                ' A name with no matching column leaves its field Nothing, and the matching Column
                ' property then returns Nothing.
                Me.columnqStockCode = MyBase.Columns("qStockCode")
                ' Each lookup uses the name given in InitClass. Renaming a column in only one of
                ' the two methods leaves its field Nothing here.
                Me.columnqTrnCode = MyBase.Columns("qTrnCode")
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnqProductType = MyBase.Columns("qProductType")
                Me.columnTradeDate = MyBase.Columns("TradeDate")
                Me.columnValueDate = MyBase.Columns("ValueDate")
                Me.columnPayDate = MyBase.Columns("PayDate")
                Me.columnAccDate = MyBase.Columns("AccDate")
                Me.columnExchgRateSF = MyBase.Columns("ExchgRateSF")
                Me.columnUnitFaceValue = MyBase.Columns("UnitFaceValue")
                Me.columnCummFV = MyBase.Columns("CummFV")
                Me.columnBaseMasterUnits = MyBase.Columns("BaseMasterUnits")
                Me.columnCostSC = MyBase.Columns("CostSC")
                Me.columnCostFC = MyBase.Columns("CostFC")
                Me.columnCummCost = MyBase.Columns("CummCost")
                Me.columnSCGrossProceed = MyBase.Columns("SCGrossProceed")
                Me.columnSCNetProceed = MyBase.Columns("SCNetProceed")
                Me.columnBrokerageFee = MyBase.Columns("BrokerageFee")
                Me.columnClearingFee = MyBase.Columns("ClearingFee")
                Me.columnStampDuty = MyBase.Columns("StampDuty")
                Me.columnOtherFee = MyBase.Columns("OtherFee")
                Me.columnVAT = MyBase.Columns("VAT")
                Me.columnVATF = MyBase.Columns("VATF")
                Me.columnSalesTax = MyBase.Columns("SalesTax")
                Me.columnCustodianFeeCC = MyBase.Columns("CustodianFeeCC")
                Me.columnCustodianFeeFC = MyBase.Columns("CustodianFeeFC")
                Me.columnCustCurrency = MyBase.Columns("CustCurrency")
                Me.columnqEvtDeclareID = MyBase.Columns("qEvtDeclareID")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                ' After this last assignment, all thirty fields point to the same column objects
                ' that the table's Columns collection holds.
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            End Sub
            
            ''' <summary>
            ''' InitClass creates the schema from nothing, so it runs only on a table that has no
            ''' columns yet. Running it on a table that already has these columns makes Columns.Add
            ''' throw, because a column name would appear twice.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Private Sub InitClass()
                ' The order in which columns are added fixes their positions in ItemArray.
                ' AddTmpCorpEventRow depends on these positions.
                Me.columnqStockCode = New DataColumn("qStockCode", GetType(String), Nothing, System.Data.MappingType.Element)
                ' MappingType.Element on every column makes WriteXml write each value as a child
                ' element of its row, not as an attribute.
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnqTrnCode = New DataColumn("qTrnCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqTrnCode)
                Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnqProductType = New DataColumn("qProductType", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqProductType)
                ' No DateTimeMode is set on the Date columns, so they keep the DataColumn default
                ' for how date kinds are handled in serialization.
                Me.columnTradeDate = New DataColumn("TradeDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTradeDate)
                Me.columnValueDate = New DataColumn("ValueDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnValueDate)
                Me.columnPayDate = New DataColumn("PayDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPayDate)
                Me.columnAccDate = New DataColumn("AccDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAccDate)
                ' ExchgRateSF is declared as Double here, so the matching parameter of
                ' AddTmpCorpEventRow must be a value that converts to Double.
                Me.columnExchgRateSF = New DataColumn("ExchgRateSF", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExchgRateSF)
                ' The Decimal block starts here. Its seventeen columns must stay together, in this
                ' order, to line up with the parameter list of AddTmpCorpEventRow.
                Me.columnUnitFaceValue = New DataColumn("UnitFaceValue", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnitFaceValue)
                Me.columnCummFV = New DataColumn("CummFV", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCummFV)
                Me.columnBaseMasterUnits = New DataColumn("BaseMasterUnits", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBaseMasterUnits)
                Me.columnCostSC = New DataColumn("CostSC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCostSC)
                Me.columnCostFC = New DataColumn("CostFC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCostFC)
                Me.columnCummCost = New DataColumn("CummCost", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCummCost)
                Me.columnSCGrossProceed = New DataColumn("SCGrossProceed", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSCGrossProceed)
                Me.columnSCNetProceed = New DataColumn("SCNetProceed", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSCNetProceed)
                Me.columnBrokerageFee = New DataColumn("BrokerageFee", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBrokerageFee)
                Me.columnClearingFee = New DataColumn("ClearingFee", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnClearingFee)
                Me.columnStampDuty = New DataColumn("StampDuty", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStampDuty)
                Me.columnOtherFee = New DataColumn("OtherFee", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnOtherFee)
                Me.columnVAT = New DataColumn("VAT", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnVAT)
                Me.columnVATF = New DataColumn("VATF", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnVATF)
                Me.columnSalesTax = New DataColumn("SalesTax", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSalesTax)
                Me.columnCustodianFeeCC = New DataColumn("CustodianFeeCC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCustodianFeeCC)
                Me.columnCustodianFeeFC = New DataColumn("CustodianFeeFC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCustodianFeeFC)
                ' From here on, the types go String, String, Date, String, matching the final four
                ' parameters of AddTmpCorpEventRow.
                Me.columnCustCurrency = New DataColumn("CustCurrency", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCustCurrency)
                Me.columnqEvtDeclareID = New DataColumn("qEvtDeclareID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqEvtDeclareID)
                Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' Passing true makes this constraint the table's primary key, which is what lets
                ' Rows.Find work with the three key values. The key order here, stock then
                ' transaction then fund, is the order Find expects.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqStockCode, Me.columnqTrnCode, Me.columnqFundCode}, true))
                ' Every column rejects DBNull, so a row must have all thirty values set before it
                ' is added, or adding it throws. Date parameters declared As Date cannot be
                ' Nothing, so a missing date arrives as the minimum date and passes this check.
                Me.columnqStockCode.AllowDBNull = false
                ' MaxLength counts characters. For example, a 50-character stock code is accepted,
                ' but one of 51 characters throws when it is assigned.
                Me.columnqStockCode.MaxLength = 50
                Me.columnqTrnCode.AllowDBNull = false
                ' Transaction codes are at most 2 characters, and product type and currency at
                ' most 3. Stock code allows 50, fund code 15, and declare ID and KeyInBy 20 each.
                ' A longer value throws when it is assigned.
                Me.columnqTrnCode.MaxLength = 2
                ' Fifteen characters is the most a fund code can hold, so the longest key a row
                ' can have is 50 plus 2 plus 15 characters across its three parts.
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.MaxLength = 15
                Me.columnqProductType.AllowDBNull = false
                Me.columnqProductType.MaxLength = 3
                ' All four Date columns reject DBNull, so a row needs four real dates even if the
                ' caller has only a trade date.
                Me.columnTradeDate.AllowDBNull = false
                Me.columnValueDate.AllowDBNull = false
                Me.columnPayDate.AllowDBNull = false
                Me.columnAccDate.AllowDBNull = false
                ' The exchange rate is held as Double, while all amounts and unit counts are
                ' Decimal.
                Me.columnExchgRateSF.AllowDBNull = false
                ' Since no Decimal column accepts DBNull, a fee or amount that does not apply must
                ' be stored as 0D. For example, a row with no stamp duty carries StampDuty = 0,
                ' not an empty value.
                Me.columnUnitFaceValue.AllowDBNull = false
                Me.columnCummFV.AllowDBNull = false
                Me.columnBaseMasterUnits.AllowDBNull = false
                Me.columnCostSC.AllowDBNull = false
                Me.columnCostFC.AllowDBNull = false
                Me.columnCummCost.AllowDBNull = false
                Me.columnSCGrossProceed.AllowDBNull = false
                Me.columnSCNetProceed.AllowDBNull = false
                Me.columnBrokerageFee.AllowDBNull = false
                Me.columnClearingFee.AllowDBNull = false
                Me.columnStampDuty.AllowDBNull = false
                Me.columnOtherFee.AllowDBNull = false
                Me.columnVAT.AllowDBNull = false
                Me.columnVATF.AllowDBNull = false
                Me.columnSalesTax.AllowDBNull = false
                Me.columnCustodianFeeCC.AllowDBNull = false
                Me.columnCustodianFeeFC.AllowDBNull = false
                ' CustCurrency is the only String column outside the key that has both a length
                ' cap and a ban on DBNull, apart from qProductType, qEvtDeclareID and KeyInBy.
                Me.columnCustCurrency.AllowDBNull = false
                Me.columnCustCurrency.MaxLength = 3
                Me.columnqEvtDeclareID.AllowDBNull = false
                Me.columnqEvtDeclareID.MaxLength = 20
                ' KeyInDate rejects DBNull like the other dates, so every row records a date for
                ' this column as well.
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 20
            End Sub
            
            ''' <summary>
            ''' Use this with the one-argument AddTmpCorpEventRow when values are set one at a time.
            ''' The row belongs to no table until it is added, so discarding it needs no clean-up.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Function NewTmpCorpEventRow() As TmpCorpEventRow
                ' The new row is detached and every column starts as DBNull. All columns must be
                ' set before it is passed to AddTmpCorpEventRow.
                Return CType(Me.NewRow,TmpCorpEventRow)
            End Function
            
        End Class
        
    End Class
    
End Namespace
