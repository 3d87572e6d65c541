Option Strict Off
Option Explicit On

Imports System
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_MatchingEngine
Partial Public Class DsProGenBo
    Inherits DataSet
    
    Partial Public Class pvLorvoVexPositionTrnGetTrnMstExtDataTable
        Inherits TypedTableBase(Of pvLorvoVexPositionTrnGetTrnMstExtRow)
        
        ''' <summary>
        ''' These accessors return the DataColumn objects the table keeps in private fields, and
        ''' each getter only reads that field. The GeneratedCode attribute marks this as tool
        ''' output, so hand edits here are lost when the dataset is regenerated from its schema.
        ''' DebuggerNonUserCode makes the debugger step over these getters.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BrokerageFeeColumn() As DataColumn
            Get
                ' Pass this column object to a row's indexer or IsNull instead of a column name
                ' string. A renamed or removed column then fails at compile time rather than at
                ' run time.
                Return Me.columnBrokerageFee
            End Get
        End Property
        
        ''' <summary>
        ''' Each call returns the same DataColumn reference rather than a copy, so setting
        ''' properties such as Caption or DefaultValue on the result changes the column for every
        ''' row of this table.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ClearingFeeColumn() As DataColumn
            Get
                ' The getter is a single field read, so callers can fetch the column inside a row
                ' loop without caching it first.
                Return Me.columnClearingFee
            End Get
        End Property
        
        ''' <summary>
        ''' DataTable.Select, Compute and DataView.RowFilter refer to a column only by its
        ''' ColumnName string. The compiler does not check those strings the way it checks this
        ''' property.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StampDutyColumn() As DataColumn
            Get
                Return Me.columnStampDuty
            End Get
        End Property
        
        ''' <summary>
        ''' Using this column with a row of a different table instance throws ArgumentException,
        ''' because a DataRow accepts only columns that belong to its own table.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OtherFeeColumn() As DataColumn
            Get
                Return Me.columnOtherFee
            End Get
        End Property
        
        ''' <summary>
        ''' Ordinal gives this column's zero-based position in Columns and shifts when an earlier
        ''' column is removed, so hold the column object rather than its ordinal.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property VATColumn() As DataColumn
            Get
                Return Me.columnVAT
            End Get
        End Property
        
        ''' <summary>
        ''' Test the row's IsNull with this column before converting its value. Converting
        ''' DBNull.Value to a numeric or string type throws InvalidCastException.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property VATFColumn() As DataColumn
            Get
                Return Me.columnVATF
            End Get
        End Property
        
        ''' <summary>
        ''' With Option Strict Off, a value read through this column is an Object converted at run
        ''' time, so a type mismatch shows up only when that line executes.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SalesTaxColumn() As DataColumn
            Get
                Return Me.columnSalesTax
            End Get
        End Property
        
        ''' <summary>
        ''' Row(column, DataRowVersion.Original) reads the value as last accepted. A row in Added
        ''' state has no Original version, and the read throws VersionNotFoundException.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TransactionLevyColumn() As DataColumn
            Get
                Return Me.columnTransactionLevy
            End Get
        End Property
        
        ''' <summary>
        ''' Assigning a value to a row through this column raises the table's ColumnChanging and
        ''' ColumnChanged events, with this object as the event's Column.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GSTRevChargeColumn() As DataColumn
            Get
                Return Me.columnGSTRevCharge
            End Get
        End Property
        
        ''' <summary>
        ''' If ReadOnly is set to True on this column, later edits of rows already in the table
        ''' throw ReadOnlyException when they go through it.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CustodianFeeCCColumn() As DataColumn
            Get
                Return Me.columnCustodianFeeCC
            End Get
        End Property
        
        ''' <summary>
        ''' Setting AllowDBNull to False makes a later assignment of DBNull.Value throw
        ''' NoNullAllowedException. The setter itself fails if an existing row already holds a null
        ''' here.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CustodianFeeFCColumn() As DataColumn
            Get
                Return Me.columnCustodianFeeFC
            End Get
        End Property
        
        ''' <summary>
        ''' If this is a string column with MaxLength set, assigning longer text throws
        ''' ArgumentException, so input must be cut to MaxLength first.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CustodianCodeColumn() As DataColumn
            Get
                Return Me.columnCustodianCode
            End Get
        End Property
        
        ''' <summary>
        ''' DataType can be changed only while the table holds no rows. Once data exists, the setter
        ''' throws ArgumentException.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CustDebitGLColumn() As DataColumn
            Get
                Return Me.columnCustDebitGL
            End Get
        End Property
        
        ''' <summary>
        ''' Giving this column an Expression turns it into a computed column whose values cannot be
        ''' assigned, so any code that writes to it through a row would then throw.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CustCreditGLColumn() As DataColumn
            Get
                Return Me.columnCustCreditGL
            End Get
        End Property
        
        ''' <summary>
        ''' SetColumnError on a row with this column attaches a message to this one field. The row's
        ''' HasErrors becomes True and GetColumnsInError returns this column.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CustSettleIDColumn() As DataColumn
            Get
                Return Me.columnCustSettleID
            End Get
        End Property
        
        ''' <summary>
        ''' DataView.Sort takes this column's ColumnName, optionally followed by ASC or DESC, and
        ''' orders the view without changing the order of Rows.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CustCurrencyColumn() As DataColumn
            Get
                Return Me.columnCustCurrency
            End Get
        End Property
        
        ''' <summary>
        ''' Rows.Find works only when the table's PrimaryKey is set. Putting this column in
        ''' PrimaryKey also adds a unique constraint, so a duplicate value then throws
        ''' ConstraintException.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SettFlagColumn() As DataColumn
            Get
                Return Me.columnSettFlag
            End Get
        End Property
        
        ''' <summary>
        ''' Aggregates such as Sum and Avg in Compute skip rows whose value in the column is null,
        ''' so Avg divides only by the number of non-null rows.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ReversalFlagColumn() As DataColumn
            Get
                Return Me.columnReversalFlag
            End Get
        End Property
        
        ''' <summary>
        ''' The column's Table property points back to this table while the column stays in Columns.
        ''' Removing it sets Table to Nothing, and the field still returns that detached column.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TrialBalanceRefColumn() As DataColumn
            Get
                Return Me.columnTrialBalanceRef
            End Get
        End Property
        
        ''' <summary>
        ''' Copy, Clone and GetChanges build tables with their own new DataColumn objects, so the
        ''' column returned here cannot index the rows of such a copy.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qMasterIDColumn() As DataColumn
            Get
                Return Me.columnqMasterID
            End Get
        End Property
        
        ''' <summary>
        ''' Merge matches columns by ColumnName, not by object identity, so rows from another table
        ''' fill this column only when the names agree.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qEvtDeclareIDColumn() As DataColumn
            Get
                Return Me.columnqEvtDeclareID
            End Get
        End Property
        
        ''' <summary>
        ''' WriteXml writes this column according to its ColumnMapping. Setting the mapping to
        ''' Hidden leaves the column out of the XML while the data stays in the table.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PurchaseDateColumn() As DataColumn
            Get
                Return Me.columnPurchaseDate
            End Get
        End Property
        
        ''' <summary>
        ''' Between BeginEdit and EndEdit, values set through this column are held as the Proposed
        ''' version. HasVersion(DataRowVersion.Proposed) tells whether such an edit is open.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CapProcDateColumn() As DataColumn
            Get
                Return Me.columnCapProcDate
            End Get
        End Property
        
        ''' <summary>
        ''' RejectChanges on a row restores this column to its Original value, and AcceptChanges
        ''' makes the current value the new Original.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ProcessDateColumn() As DataColumn
            Get
                Return Me.columnProcessDate
            End Get
        End Property
        
        ''' <summary>
        ''' If DefaultValue is set on this column, NewRow fills the field with it before caller code
        ''' assigns anything.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CrossTradeColumn() As DataColumn
            Get
                Return Me.columnCrossTrade
            End Get
        End Property
        
        ''' <summary>
        ''' If AutoIncrement is enabled on this column, each added row gets the next value, starting
        ''' at AutoIncrementSeed and advancing by AutoIncrementStep.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ContraTradeColumn() As DataColumn
            Get
                Return Me.columnContraTrade
            End Get
        End Property
        
        ''' <summary>
        ''' Bound grids show Caption as the header. Caption defaults to ColumnName and can be
        ''' changed without affecting filter or compute expressions.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LCDColumn() As DataColumn
            Get
                Return Me.columnLCD
            End Get
        End Property
        
        ''' <summary>
        ''' A DataTable supports concurrent reads only, so threads that write values through this
        ''' column must serialize their access to the table.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NCDColumn() As DataColumn
            Get
                Return Me.columnNCD
            End Get
        End Property
        
        ''' <summary>
        ''' DataColumn equality is by reference. This result equals the object from Columns by name
        ''' only when both come from the same table instance.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ParcelIDColumn() As DataColumn
            Get
                Return Me.columnParcelID
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CshRollOverFlagColumn() As DataColumn
            Get
                Return Me.columnCshRollOverFlag
            End Get
        End Property
        
        ''' <summary>
        ''' ExtendedProperties on the returned column holds custom key-value data that is saved with
        ''' the dataset's XML schema.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ShortSellStatusColumn() As DataColumn
            Get
                Return Me.columnShortSellStatus
            End Get
        End Property
        
        ''' <summary>
        ''' Setting Unique to True adds a UniqueConstraint on this column. The setter throws if
        ''' existing rows already hold duplicate values here.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qInvTypeColumn() As DataColumn
            Get
                Return Me.columnqInvType
            End Get
        End Property
        
        ''' <summary>
        ''' A value of the wrong type assigned through this column is converted to the column's
        ''' DataType. The assignment throws ArgumentException when that conversion fails.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BCCColumn() As DataColumn
            Get
                Return Me.columnBCC
            End Get
        End Property
        
        ''' <summary>
        ''' In Select and RowFilter strings, a column name that contains spaces or special
        ''' characters must be wrapped in square brackets.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DealerKeyInDateColumn() As DataColumn
            Get
                Return Me.columnDealerKeyInDate
            End Get
        End Property
        
        ''' <summary>
        ''' DataRow.IsNull accepts this column, its name or its ordinal. Passing the column avoids
        ''' the name lookup done by the string overload.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DealerKeyInByColumn() As DataColumn
            Get
                Return Me.columnDealerKeyInBy
            End Get
        End Property
        
        ''' <summary>
        ''' The LINQ to DataSet Field(Of T) extension also accepts this column. With a Nullable or
        ''' reference T it returns Nothing for a null value instead of throwing.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInDateColumn() As DataColumn
            Get
                Return Me.columnKeyInDate
            End Get
        End Property
        
        ''' <summary>
        ''' Namespace and Prefix on this column affect only its XML form and leave access through
        ''' rows unchanged.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInByColumn() As DataColumn
            Get
                Return Me.columnKeyInBy
            End Get
        End Property
        
        ''' <summary>
        ''' Values read through this column are boxed Objects, so arithmetic on them under Option
        ''' Strict Off uses late-bound operators resolved at run time.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FixedRateColumn() As DataColumn
            Get
                Return Me.columnFixedRate
            End Get
        End Property
        
        ''' <summary>
        ''' Changing ColumnName on this object renames the column in the table. Filters and
        ''' expressions that use the old name then fail, while code holding this object keeps
        ''' working.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FloatRateColumn() As DataColumn
            Get
                Return Me.columnFloatRate
            End Get
        End Property
        
        ''' <summary>
        ''' Columns.Remove with this object throws ArgumentException while the column takes part in
        ''' a constraint or relation or is used by a computed column's Expression.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FloatIndexColumn() As DataColumn
            Get
                Return Me.columnFloatIndex
            End Get
        End Property
        
        ''' <summary>
        ''' ItemArray lists a row's values in ordinal order, so ItemArray(column.Ordinal) holds the
        ''' same value as the column indexer.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FrequencyColumn() As DataColumn
            Get
                Return Me.columnFrequency
            End Get
        End Property
        
        ''' <summary>
        ''' A DataRelation built on this column requires the matching column in the other table to
        ''' have the same DataType.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DayCountBasisColumn() As DataColumn
            Get
                Return Me.columnDayCountBasis
            End Get
        End Property
        
        ''' <summary>
        ''' DataView.ToTable called with this column's ColumnName builds a new table with only the
        ''' chosen columns. Its distinct flag removes duplicate value combinations.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SecondCurrencyColumn() As DataColumn
            Get
                Return Me.columnSecondCurrency
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ValCodeColumn() As DataColumn
            Get
                Return Me.columnValCode
            End Get
        End Property
        
        ''' <summary>
        ''' The row indexer with this column reads the Current version by default. A Deleted row can
        ''' only be read by asking for the Original version.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MstWSPriceColumn() As DataColumn
            Get
                Return Me.columnMstWSPrice
            End Get
        End Property
        
        ''' <summary>
        ''' Clear on the table removes all rows but keeps this column and every setting made on it.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SecFixedRateColumn() As DataColumn
            Get
                Return Me.columnSecFixedRate
            End Get
        End Property
        
        ''' <summary>
        ''' Constraints on this column, such as AllowDBNull, are checked when Rows.Add attaches the
        ''' row, not when NewRow creates it.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SecFloatIndexColumn() As DataColumn
            Get
                Return Me.columnSecFloatIndex
            End Get
        End Property
        
        ''' <summary>
        ''' BeginLoadData suspends constraint checks while many rows are loaded, so violations
        ''' involving this column surface at EndLoadData.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DerTypeColumn() As DataColumn
            Get
                Return Me.columnDerType
            End Get
        End Property
        
        ''' <summary>
        ''' Select and RowFilter compare string values in this column without regard to case unless
        ''' the table's CaseSensitive is True.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SecondPrincipalColumn() As DataColumn
            Get
                Return Me.columnSecondPrincipal
            End Get
        End Property
        
        ''' <summary>
        ''' DataTable.Load fills this column from a data reader by matching the reader's field name
        ''' to ColumnName.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UnderlyingAssetColumn() As DataColumn
            Get
                Return Me.columnUnderlyingAsset
            End Get
        End Property
        
        ''' <summary>
        ''' DataAdapter.Fill also maps result fields to this column by name. A field with no
        ''' matching column is added or ignored according to MissingSchemaAction.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property fPriceMultipleColumn() As DataColumn
            Get
                Return Me.columnfPriceMultiple
            End Get
        End Property
        
        ''' <summary>
        ''' ReadXml places an element or attribute into this column when its name matches ColumnName
        ''' under the column's ColumnMapping.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SellYTMColumn() As DataColumn
            Get
                Return Me.columnSellYTM
            End Get
        End Property
        
        ''' <summary>
        ''' A row returned by NewRow is Detached but can already be read and written through this
        ''' column. It is not part of Rows until Rows.Add.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AmortYTMColumn() As DataColumn
            Get
                Return Me.columnAmortYTM
            End Get
        End Property
        
        ''' <summary>
        ''' ColumnChanged fires once per field, while RowChanged fires once per row action, so a
        ''' rule about a single field fits in ColumnChanging.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BaseMasterUnitsColumn() As DataColumn
            Get
                Return Me.columnBaseMasterUnits
            End Get
        End Property
        
        ''' <summary>
        ''' When rows are bound through a DataView, each DataRowView reaches this column through its
        ''' indexer by ColumnName.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ExFaceValueColumn() As DataColumn
            Get
                Return Me.columnExFaceValue
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SettModeColumn() As DataColumn
            Get
                Return Me.columnSettMode
            End Get
        End Property
        
        ''' <summary>
        ''' SetModified and SetAdded change a row's RowState without touching the values stored in
        ''' this column.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SCTranNetProceedColumn() As DataColumn
            Get
                Return Me.columnSCTranNetProceed
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SCNetInvAmtColumn() As DataColumn
            Get
                Return Me.columnSCNetInvAmt
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SellParcelIDColumn() As DataColumn
            Get
                Return Me.columnSellParcelID
            End Get
        End Property
        
        ''' <summary>
        ''' GetErrors returns the rows whose HasErrors is True, including rows that carry an error
        ''' set only on this column.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CshTrnAccruedValuationColumn() As DataColumn
            Get
                Return Me.columnCshTrnAccruedValuation
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ParcelAveFlagColumn() As DataColumn
            Get
                Return Me.columnParcelAveFlag
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ZeroRatePriceOKColumn() As DataColumn
            Get
                Return Me.columnZeroRatePriceOK
            End Get
        End Property
        
        ''' <summary>
        ''' Compute expressions name this column by ColumnName inside the expression string, so this
        ''' property cannot be passed there directly.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ValMethodColumn() As DataColumn
            Get
                Return Me.columnValMethod
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RecalcTranColumn() As DataColumn
            Get
                Return Me.columnRecalcTran
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UPFrCharRateColumn() As DataColumn
            Get
                Return Me.columnUPFrCharRate
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UPFrCharAmtColumn() As DataColumn
            Get
                Return Me.columnUPFrCharAmt
            End Get
        End Property
        
        ''' <summary>
        ''' Once AcceptChanges runs, the value in this column becomes the Original version, so a
        ''' later RejectChanges returns to it rather than to any earlier value.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CpgUpFrAmtColumn() As DataColumn
            Get
                Return Me.columnCpgUpFrAmt
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BaseCommRateColumn() As DataColumn
            Get
                Return Me.columnBaseCommRate
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BaseCommAmtColumn() As DataColumn
            Get
                Return Me.columnBaseCommAmt
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CpgCommAmtColumn() As DataColumn
            Get
                Return Me.columnCpgCommAmt
            End Get
        End Property
        
        ''' <summary>
        ''' GetChanges(DataRowState.Modified) includes a row even if only this column changed,
        ''' because RowState is tracked per row and not per column.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ServiceFeeColumn() As DataColumn
            Get
                Return Me.columnServiceFee
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ReleaseControlColumn() As DataColumn
            Get
                Return Me.columnReleaseControl
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property HWMColumn() As DataColumn
            Get
                Return Me.columnHWM
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qAgentCodeColumn() As DataColumn
            Get
                Return Me.columnqAgentCode
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TotalCommColumn() As DataColumn
            Get
                Return Me.columnTotalComm
            End Get
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CapValueColumn() As DataColumn
            Get
                ' Like every accessor above, this one only reads its field, so its result is
                ' whichever column object the table stored there.
                Return Me.columnCapValue
            End Get
        End Property
        
        ''' <summary>
        ''' Browsable(false) keeps Count out of property grids and design-time binding lists, so
        ''' designers do not show it as a bindable field.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Rows.Count still includes rows whose RowState is Deleted until AcceptChanges
                ' removes them. A loop over 0 to Count - 1 that reads field values must check
                ' RowState first, because reading a deleted row's current values throws
                ' DeletedRowInaccessibleException. Detached rows are not in Rows and are not
                ' counted.
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Default makes Item the table's indexer, so table(i) returns the live row object, and
        ''' edits made through it change the table directly.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Default Public ReadOnly Property Item(ByVal index As Integer) As pvLorvoVexPositionTrnGetTrnMstExtRow
            Get
                ' The index must be in the range 0 to Count - 1, otherwise the Rows indexer throws
                ' IndexOutOfRangeException. CType throws InvalidCastException if the stored row is
                ' not a pvLorvoVexPositionTrnGetTrnMstExtRow, so every row in this table must be of
                ' that type for the typed indexer to work. Deleted rows are still returned here,
                ' with the same RowState caution as for Count.
                Return CType(Me.Rows(index),pvLorvoVexPositionTrnGetTrnMstExtRow)
            End Get
        End Property
        
        ''' <summary>
        ''' All three events use the same delegate type,
        ''' pvLorvoVexPositionTrnGetTrnMstExtRowChangeEventHandler. One handler can be attached to any
        ''' of them, but it must not assume which of the three invoked it.
        ''' </summary>
        ''' <summary>
        ''' Changing and Changed are separate events. A subscriber attached to only one of them is
        ''' notified only at that stage, so code that must see both the pending and the completed
        ''' change has to attach to both.
        ''' </summary>
    End Class
    
End Class
End Namespace
