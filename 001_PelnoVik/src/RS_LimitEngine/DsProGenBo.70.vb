Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Namespace RS_LimitEngine
Partial Public Class DsProGenBo
    Inherits DataSet
    
    Partial Public Class pvLorvoVexPositionTrnGetTrnMstExtDataTable
        Inherits TypedTableBase(Of pvLorvoVexPositionTrnGetTrnMstExtRow)
        
        ''' <summary>
        ''' Every column property below returns the DataColumn held in a private field instead of
        ''' looking it up in Columns by name. The returned object therefore stays the same if its
        ''' ColumnName is changed, and the getter returns Nothing while that field is unset.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BrokerageFeeColumn() As DataColumn
            Get
                ' Use this column as the key for a row's indexer instead of the column name
                ' string. A column taken from another instance of this table type raises
                ' ArgumentException when used with a row of this table.
                Return Me.columnBrokerageFee
            End Get
        End Property
        
        ''' <summary>
        ''' DebuggerNonUserCodeAttribute makes the debugger step over these getters while Just My
        ''' Code is on, so a breakpoint placed inside one only stops with that option off.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ClearingFeeColumn() As DataColumn
            Get
                ' The property is ReadOnly, but Columns can still be edited. If this column is
                ' removed from Columns, the getter keeps returning the removed object, whose Table
                ' is Nothing, and reading a row through it then fails.
                Return Me.columnClearingFee
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StampDutyColumn() As DataColumn
            Get
                ' Reading row(StampDutyColumn) gives back an Object, and a database null comes
                ' back as DBNull.Value rather than Nothing. Test row.IsNull(StampDutyColumn)
                ' before converting, or the conversion throws InvalidCastException.
                Return Me.columnStampDuty
            End Get
        End Property
        
        ''' <summary>
        ''' GeneratedCodeAttribute holds only a tool name and a version as metadata and changes
        ''' nothing at run time. Code analysis tools commonly read it to leave the member out of
        ''' their warnings.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OtherFeeColumn() As DataColumn
            Get
                ' Inside a ColumnChanging or ColumnChanged handler, e.Column can be compared with
                ' OtherFeeColumn using Is. The reference test works because the getter hands back
                ' the object in the field for as long as the field is not reassigned.
                Return Me.columnOtherFee
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property VATColumn() As DataColumn
            Get
                ' Setting ReadOnly to True on the returned object affects the whole table. Any
                ' later assignment to this column in a row of the table throws ReadOnlyException.
                Return Me.columnVAT
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property VATFColumn() As DataColumn
            Get
                ' Setting AllowDBNull to False on this column throws DataException at once if any
                ' existing row already holds DBNull here. After that, adding a row with no value
                ' for it throws NoNullAllowedException.
                Return Me.columnVATF
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SalesTaxColumn() As DataColumn
            Get
                ' Changing DataType through this reference throws ArgumentException once the
                ' column holds data, so the type can only be changed while the table is still
                ' empty.
                Return Me.columnSalesTax
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TransactionLevyColumn() As DataColumn
            Get
                ' Ordinal is this column's position in Columns, and it shifts when an earlier
                ' column is removed or SetOrdinal is called. For example, a column at ordinal 3
                ' moves to 2 after the column at ordinal 1 is removed, so keep the column object
                ' rather than a stored number.
                Return Me.columnTransactionLevy
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GSTRevChargeColumn() As DataColumn
            Get
                ' row(GSTRevChargeColumn, DataRowVersion.Original) reads the value as it stood at
                ' the last AcceptChanges. A row in the Added state has no original version and
                ' throws VersionNotFoundException, so check row.HasVersion first.
                Return Me.columnGSTRevCharge
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CustodianFeeCCColumn() As DataColumn
            Get
                ' Assigning an Expression string to this column turns it into a computed column.
                ' Its values then come from the expression, and direct assignment through a row
                ' throws ReadOnlyException.
                Return Me.columnCustodianFeeCC
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CustodianFeeFCColumn() As DataColumn
            Get
                ' row.SetColumnError(CustodianFeeFCColumn, text) attaches a message to this one
                ' cell. The row's HasErrors then becomes True, and GetColumnsInError includes this
                ' column until ClearErrors is called.
                Return Me.columnCustodianFeeFC
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CustodianCodeColumn() As DataColumn
            Get
                ' Setting Unique to True adds a UniqueConstraint on this column alone, and it
                ' fails when existing rows already share a value here. After that, any write that
                ' would create a duplicate throws ConstraintException.
                Return Me.columnCustodianCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CustDebitGLColumn() As DataColumn
            Get
                ' A DefaultValue set on this column fills it only in rows created afterwards by
                ' NewRow. Rows already in the table keep what they hold.
                Return Me.columnCustDebitGL
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CustCreditGLColumn() As DataColumn
            Get
                ' MaxLength applies to string data. Once it is set, assigning a longer string into
                ' this column throws ArgumentException and nothing is stored.
                Return Me.columnCustCreditGL
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CustSettleIDColumn() As DataColumn
            Get
                ' Caption starts out equal to ColumnName and is the header that bound grids show.
                ' Changing Caption has no effect on lookups, filters or sort strings.
                Return Me.columnCustSettleID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CustCurrencyColumn() As DataColumn
            Get
                ' DataView.Sort, RowFilter and DataTable.Select all name columns inside strings,
                ' so build those strings from CustCurrencyColumn.ColumnName. They stop working
                ' after a rename that this property survives.
                Return Me.columnCustCurrency
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SettFlagColumn() As DataColumn
            Get
                Return Me.columnSettFlag
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ReversalFlagColumn() As DataColumn
            Get
                ' DataTable.Compute takes an aggregate string such as "Sum(" + name + ")". When no
                ' rows match, Sum returns DBNull.Value rather than zero, so test the result before
                ' converting it.
                Return Me.columnReversalFlag
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TrialBalanceRefColumn() As DataColumn
            Get
                ' A DataRelation built from this column and a column of another table needs both
                ' columns to have the same DataType. Otherwise the constructor throws
                ' InvalidConstraintException.
                Return Me.columnTrialBalanceRef
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qMasterIDColumn() As DataColumn
            Get
                ' Putting this column into PrimaryKey forces AllowDBNull to False and adds a
                ' unique constraint. Rows.Find then searches by its value, and Find throws
                ' MissingPrimaryKeyException while PrimaryKey is empty.
                Return Me.columnqMasterID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qEvtDeclareIDColumn() As DataColumn
            Get
                ' Each write through a row raises ColumnChanging and then ColumnChanged on the
                ' table. A ColumnChanging handler can replace e.ProposedValue before it is stored,
                ' or throw to refuse the write.
                Return Me.columnqEvtDeclareID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PurchaseDateColumn() As DataColumn
            Get
                ' Between row.BeginEdit and EndEdit, writes go to the Proposed version. CancelEdit
                ' discards them and restores what this column held before BeginEdit.
                Return Me.columnPurchaseDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CapProcDateColumn() As DataColumn
            Get
                ' ColumnMapping controls WriteXml output for this column. Element writes a child
                ' element, Attribute writes an XML attribute, and Hidden leaves the column out of
                ' the XML.
                Return Me.columnCapProcDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ProcessDateColumn() As DataColumn
            Get
                ' DateTimeMode only matters when DataType is DateTime. It decides whether values
                ' are treated as Local, Utc or Unspecified when they are serialized.
                Return Me.columnProcessDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CrossTradeColumn() As DataColumn
            Get
                ' The getter does nothing but read a field, so calling it inside a loop over many
                ' rows costs about the same as keeping the column in a local variable.
                Return Me.columnCrossTrade
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ContraTradeColumn() As DataColumn
            Get
                ' The extension Field(Of T)(row, ContraTradeColumn) from
                ' System.Data.DataSetExtensions turns DBNull into Nothing when T is nullable or a
                ' reference type. For a non-nullable value type it throws InvalidCastException
                ' instead.
                Return Me.columnContraTrade
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LCDColumn() As DataColumn
            Get
                ' ItemArray lists a row's values in Ordinal order. Code that reads ItemArray by
                ' position must follow Ordinal, not the order of the properties here.
                Return Me.columnLCD
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NCDColumn() As DataColumn
            Get
                ' Merge matches columns by ColumnName, not by object. Values from another table
                ' land in this column only if that table's column has the same name.
                Return Me.columnNCD
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ParcelIDColumn() As DataColumn
            Get
                ' Rows.Find only searches the PrimaryKey columns. To search this column when it is
                ' outside the key, use Select, or use a DataView whose Sort names this column and
                ' then FindRows.
                Return Me.columnParcelID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CshRollOverFlagColumn() As DataColumn
            Get
                ' A DataView whose Sort names this column keeps an index that is updated on every
                ' write to the column. Many open views therefore add cost to each assignment.
                Return Me.columnCshRollOverFlag
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ShortSellStatusColumn() As DataColumn
            Get
                ' String comparisons on this column in Select, RowFilter, Sort and unique checks
                ' follow the table's CaseSensitive and Locale settings. For example, "A" and "a"
                ' match when CaseSensitive is False.
                Return Me.columnShortSellStatus
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qInvTypeColumn() As DataColumn
            Get
                ' In an ascending DataView sort, rows that hold DBNull in this column come before
                ' every non-null value.
                Return Me.columnqInvType
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BCCColumn() As DataColumn
            Get
                ' A DataTable supports concurrent reads only. Any write through this column must
                ' be synchronized with all other readers and writers of the table.
                Return Me.columnBCC
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DealerKeyInDateColumn() As DataColumn
            Get
                ' Writing through a row whose RowState is Unchanged moves it to Modified.
                ' GetChanges and the Original version then show callers what this column held
                ' before the write.
                Return Me.columnDealerKeyInDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DealerKeyInByColumn() As DataColumn
            Get
                ' RejectChanges on the row or the table puts back the Original value of this
                ' column and undoes the Modified state. AcceptChanges instead makes the current
                ' value the new Original.
                Return Me.columnDealerKeyInBy
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInDateColumn() As DataColumn
            Get
                ' Assigning a value that cannot be converted to this column's DataType throws
                ' ArgumentException naming the column and the expected type, and nothing is
                ' stored.
                Return Me.columnKeyInDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInByColumn() As DataColumn
            Get
                ' ExtendedProperties on the returned column is a per-column property bag for
                ' values supplied by callers. It has no effect on row storage or constraints.
                Return Me.columnKeyInBy
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FixedRateColumn() As DataColumn
            Get
                ' Another column's Expression may refer to this column by its ColumnName. That
                ' computed value is refreshed whenever a row's value here changes.
                Return Me.columnFixedRate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FloatRateColumn() As DataColumn
            Get
                ' DataRow.IsNull(FloatRateColumn) checks the current version. To test an earlier
                ' state, use the overload that also takes a DataRowVersion.
                Return Me.columnFloatRate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FloatIndexColumn() As DataColumn
            Get
                Return Me.columnFloatIndex
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FrequencyColumn() As DataColumn
            Get
                ' A DataColumn is a reference type, so using it as a Dictionary key or a HashSet
                ' entry compares object identity, not the column name.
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
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MstWSPriceColumn() As DataColumn
            Get
                ' Columns.IndexOf(MstWSPriceColumn) returns -1 once this object is no longer in
                ' Columns, which gives a cheap check before the column is used on a row.
                Return Me.columnMstWSPrice
            End Get
        End Property
        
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
                ' A RowFilter or Select string such as "name IS NULL" picks out the rows that hold
                ' DBNull in this column.
                Return Me.columnSecFloatIndex
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DerTypeColumn() As DataColumn
            Get
                Return Me.columnDerType
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SecondPrincipalColumn() As DataColumn
            Get
                ' Columns.Remove on this object throws ArgumentException while the column belongs
                ' to a constraint or a relation, or is referred to by another column's Expression.
                Return Me.columnSecondPrincipal
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UnderlyingAssetColumn() As DataColumn
            Get
                Return Me.columnUnderlyingAsset
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property fPriceMultipleColumn() As DataColumn
            Get
                ' DataTable.Clear removes every row but leaves this column, its constraints and
                ' its settings in place.
                Return Me.columnfPriceMultiple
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
                ' For a row in the Deleted state, this column's value can still be read with
                ' DataRowVersion.Original until AcceptChanges removes the row.
                Return Me.columnAmortYTM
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
                ' Assigning DBNull.Value through row(ExFaceValueColumn) clears the cell. The write
                ' is refused with NoNullAllowedException when AllowDBNull is False.
                Return Me.columnExFaceValue
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SettModeColumn() As DataColumn
            Get
                Return Me.columnSettMode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SCTranNetProceedColumn() As DataColumn
            Get
                ' row.GetColumnError(SCTranNetProceedColumn) returns an empty string, not Nothing,
                ' when no error has been set on this cell.
                Return Me.columnSCTranNetProceed
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SCNetInvAmtColumn() As DataColumn
            Get
                Return Me.columnSCNetInvAmt
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SellParcelIDColumn() As DataColumn
            Get
                ' DataTable.Select returns plain DataRow objects. Each one needs the same CType to
                ' pvLorvoVexPositionTrnGetTrnMstExtRow that Item applies before it can be treated
                ' as this table's row type.
                Return Me.columnSellParcelID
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
                ' Namespace and Prefix on this column change only the XML names that WriteXml and
                ' WriteXmlSchema produce, not how the values are stored.
                Return Me.columnParcelAveFlag
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ZeroRatePriceOKColumn() As DataColumn
            Get
                Return Me.columnZeroRatePriceOK
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ValMethodColumn() As DataColumn
            Get
                ' An aggregate in another table's Expression can reach this column through a
                ' relation, as in "Sum(Child.name)", and it is recomputed when values here change.
                Return Me.columnValMethod
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RecalcTranColumn() As DataColumn
            Get
                Return Me.columnRecalcTran
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UPFrCharRateColumn() As DataColumn
            Get
                ' DataView.ToTable with a list of names copies only those columns into new
                ' DataColumn objects. UPFrCharRateColumn therefore cannot index the rows of the
                ' copy.
                Return Me.columnUPFrCharRate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UPFrCharAmtColumn() As DataColumn
            Get
                Return Me.columnUPFrCharAmt
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CpgUpFrAmtColumn() As DataColumn
            Get
                ' Each write to this column raises ColumnChanging and ColumnChanged. BeginLoadData
                ' turns off notifications, index upkeep and constraints during a bulk load, and
                ' EndLoadData checks the constraints again at the end.
                Return Me.columnCpgUpFrAmt
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BaseCommRateColumn() As DataColumn
            Get
                Return Me.columnBaseCommRate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BaseCommAmtColumn() As DataColumn
            Get
                ' Option Strict is Off in this file, so a value read through
                ' row(BaseCommAmtColumn) can be converted late-bound with no compile-time check. A
                ' bad conversion fails only when it runs.
                Return Me.columnBaseCommAmt
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CpgCommAmtColumn() As DataColumn
            Get
                Return Me.columnCpgCommAmt
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ServiceFeeColumn() As DataColumn
            Get
                ' GetChanges returns a new table holding copies of the changed rows, with new
                ' column objects. This property's column cannot read rows from that copy.
                Return Me.columnServiceFee
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ReleaseControlColumn() As DataColumn
            Get
                Return Me.columnReleaseControl
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property HWMColumn() As DataColumn
            Get
                ' DataRowVersion.Default means Proposed during an edit and Current otherwise.
                ' Reading row(HWMColumn) between BeginEdit and EndEdit therefore shows the pending
                ' value.
                Return Me.columnHWM
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qAgentCodeColumn() As DataColumn
            Get
                Return Me.columnqAgentCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TotalCommColumn() As DataColumn
            Get
                ' A For Each over Columns yields this same DataColumn object while it stays in the
                ' table. Code that walks Columns and code that uses this property therefore affect
                ' the same settings.
                Return Me.columnTotalComm
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CapValueColumn() As DataColumn
            Get
                Return Me.columnCapValue
            End Get
        End Property
        
        ''' <summary>
        ''' Browsable(false) only keeps Count out of property grids and designer binding lists, and
        ''' has no effect at run time.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Rows.Count includes rows marked Deleted until AcceptChanges removes them, and it
                ' leaves out rows that were created but not yet added. A loop from 0 to Count - 1
                ' can therefore reach a deleted row, and reading its current values throws
                ' DeletedRowInaccessibleException.
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' As the Default property, this lets callers write table(i). The index is zero-based and
        ''' follows the current order of Rows, not the sort or filter of any DataView built on the
        ''' table.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As pvLorvoVexPositionTrnGetTrnMstExtRow
            Get
                ' Rows(index) throws IndexOutOfRangeException when index is below zero or not less
                ' than Count, because nothing checks the bounds first. CType throws
                ' InvalidCastException if the stored row is not a
                ' pvLorvoVexPositionTrnGetTrnMstExtRow.
                Return CType(Me.Rows(index),pvLorvoVexPositionTrnGetTrnMstExtRow)
            End Get
        End Property
        
        ''' <summary>
        ''' A plain Event declaration keeps each attached delegate on this table instance. A
        ''' subscriber stays reachable from the table until it is detached with RemoveHandler.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pvLorvoVexPositionTrnGetTrnMstExtRowChanging As pvLorvoVexPositionTrnGetTrnMstExtRowChangeEventHandler
        
        ''' <summary>
        ''' Changing, Changed and Deleting share one delegate type, so one method can handle all
        ''' three. It then has to tell them apart by the event it was attached to.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pvLorvoVexPositionTrnGetTrnMstExtRowChanged As pvLorvoVexPositionTrnGetTrnMstExtRowChangeEventHandler
        
        ''' <summary>
        ''' Visual Basic events run synchronously on the raising thread. A slow handler delays the
        ''' operation that raised it, and an exception thrown in a handler propagates back to that
        ''' caller.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pvLorvoVexPositionTrnGetTrnMstExtRowDeleting As pvLorvoVexPositionTrnGetTrnMstExtRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
