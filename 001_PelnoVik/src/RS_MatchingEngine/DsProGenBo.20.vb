' Gives code that works with one typed table nested in the DsProGenBo data set direct access to
' that table's columns and rows. Each column property returns the DataColumn object held in a
' matching private field. Callers use it to read or write a cell with row(column), or take its
' ColumnName to build filters and sorts without typing names as literals. Count and the default
' Item property both read the table's Rows collection at call time, so a loop from 0 to Count - 1
' visits what Item can return. None of the members shown changes the fields or Rows. Because the
' table derives from TypedTableBase, For Each and LINQ queries over it yield
' pvLorvoVexPositionMstHstGetDerHoldingSelectRow values directly, with no cast.
Namespace RS_MatchingEngine
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class pvLorvoVexPositionMstHstGetDerHoldingSelectDataTable
            Inherits Global.System.Data.TypedTableBase(Of pvLorvoVexPositionMstHstGetDerHoldingSelectRow)
            
            ''' <summary>
            ''' Every column property here follows one pattern: the getter returns its private field
            ''' unchanged. While the field is untouched, repeated calls give back the same
            ''' DataColumn instance, so reference comparisons between results hold. Until the field
            ''' is assigned, the getter returns Nothing, and passing Nothing to a row's indexer
            ''' throws instead of reading a cell.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DurationColumn() As Global.System.Data.DataColumn
                Get
                    ' There is no setter, so callers cannot swap the column object. DataColumn is
                    ' a mutable class, though, so changing Caption, AllowDBNull or ReadOnly
                    ' through this result alters the table's own column for every other user of
                    ' it.
                    Return Me.columnDuration
                End Get
            End Property
            
            ''' <summary>
            ''' DebuggerNonUserCodeAttribute makes the debugger treat this getter as non-user code.
            ''' With Just My Code enabled, stepping into MaturityProfitColumn therefore goes
            ''' straight past it rather than stopping inside.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MaturityProfitColumn() As Global.System.Data.DataColumn
                Get
                    ' A null cell read through this column comes back as DBNull.Value, not
                    ' Nothing. Test with row.IsNull(MaturityProfitColumn) before converting: for
                    ' example, CDec(DBNull.Value) throws InvalidCastException.
                    Return Me.columnMaturityProfit
                End Get
            End Property
            
            ''' <summary>
            ''' The DataRow indexer checks that the column belongs to the row's table. A column
            ''' taken from a different table instance, even one of this same type, makes the indexer
            ''' throw ArgumentException. Always take the column from the table that owns the row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qInvTypeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqInvType
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BCCColumn() As Global.System.Data.DataColumn
                Get
                    ' Passing DataRowVersion.Original as the second indexer argument together with
                    ' BCCColumn reads the value as it stood at the last AcceptChanges, which lets
                    ' a caller compare before and after an edit. A newly added row has no Original
                    ' version, and asking for it throws.
                    Return Me.columnBCC
                End Get
            End Property
            
            ''' <summary>
            ''' KeyInDateColumn and KeyInDate1Column return two separate fields, as do KeyInByColumn
            ''' and KeyInBy1Column. Each therefore names its own column. Exchanging one of a pair
            ''' for the other in calling code reads or writes the wrong column without any error
            ''' being raised.
            ''' </summary>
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
                    ' For filters, build the expression from KeyInByColumn.ColumnName rather than
                    ' from a literal, so that a renamed column still matches. DataTable.Select and
                    ' DataView.RowFilter both parse names, and a name containing spaces or special
                    ' characters must be wrapped in square brackets.
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            ''' <summary>
            ''' qStockCode1Column and qStockCode2Column are distinct fields, and so are
            ''' qDerLinkColumn and qDerLink1Column. The numeric suffix does not make one an alias of
            ''' the other, so code that fills one column leaves the other unchanged.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStockCode1Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqStockCode1
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qEqtLinkColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqEqtLink
                End Get
            End Property
            
            ''' <summary>
            ''' DataView.Sort accepts qBndLinkColumn.ColumnName followed by ASC or DESC. Sorting a
            ''' view leaves the table's Rows order as it was, so the table's Item index still
            ''' follows Rows and not the view.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qBndLinkColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqBndLink
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCshLinkColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqCshLink
                End Get
            End Property
            
            ''' <summary>
            ''' If this column is removed from the table's Columns collection, the field still holds
            ''' the detached object and the getter keeps returning it. That column's Table property
            ''' is then Nothing, and using it on a row throws ArgumentException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qDerLinkColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqDerLink
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ISINCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnISINCode
                End Get
            End Property
            
            ''' <summary>
            ''' Calling RejectChanges on a row undoes pending writes to qAssetClassColumn together
            ''' with every other column of that row. There is no per-column undo, so restoring one
            ''' value alone means writing back the Original version yourself.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qAssetClassColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqAssetClass
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ComplianceAssetClassColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnComplianceAssetClass
                End Get
            End Property
            
            ''' <summary>
            ''' If the column's MaxLength is set to something other than -1, writing a longer string
            ''' through StockNameColumn throws ArgumentException. The default of -1 means there is
            ''' no length limit.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockNameColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnStockName
                End Get
            End Property
            
            ''' <summary>
            ''' Caption defaults to ColumnName until it is set, so bound grids show the column name
            ''' as the header. Changing Caption alters only the header text; filters and sorts still
            ''' need ColumnName.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDescription
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qProductType1Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqProductType1
                End Get
            End Property
            
            ''' <summary>
            ''' In ColumnChanging or ColumnChanged handlers, compare e.Column with IssuedSizeColumn
            ''' by reference to react to this one column. This holds because the getter hands back
            ''' the same instance the table raises the events with.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property IssuedSizeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnIssuedSize
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qIssuerCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqIssuerCode
                End Get
            End Property
            
            ''' <summary>
            ''' Ordinal gives this column's position in a row's ItemArray. Read it at the time of
            ''' use rather than caching the number, because removing columns or calling SetOrdinal
            ''' shifts it. For example, a column at position 5 moves to 4 once a column before it is
            ''' removed.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qKLSESectorColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqKLSESector
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qIntSector1Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqIntSector1
                End Get
            End Property
            
            ''' <summary>
            ''' row.SetColumnError(qAssetAccTypeColumn, text) attaches an error message to this one
            ''' cell and sets the row's HasErrors to True. ClearErrors on the row removes it again
            ''' together with any other column errors.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qAssetAccTypeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqAssetAccType
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockCurrencyColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnStockCurrency
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCountryIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqCountryID
                End Get
            End Property
            
            ''' <summary>
            ''' If AllowDBNull is False on InactiveColumn, writing DBNull.Value through it throws
            ''' NoNullAllowedException. Adding a row whose cell is still null also fails, so set a
            ''' value or a DefaultValue before adding the row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property InactiveColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnInactive
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockCycleColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnStockCycle
                End Get
            End Property
            
            ''' <summary>
            ''' To total this column, pass "Sum(" &amp; LowCostMVColumn.ColumnName &amp; ")" to the
            ''' table's Compute method. Null cells are skipped by the aggregate. Check the result
            ''' for DBNull.Value before converting it, since no non-null values means no sum.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LowCostMVColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnLowCostMV
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ListedFlagColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnListedFlag
                End Get
            End Property
            
            ''' <summary>
            ''' If this column's DataType is Boolean, a cell can hold True, False or DBNull.Value.
            ''' CBool on the raw value throws for the third case, so test IsNull first.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property IslamicFlagColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnIslamicFlag
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDate1Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnKeyInDate1
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInBy1Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnKeyInBy1
                End Get
            End Property
            
            ''' <summary>
            ''' A new row from NewRow takes DefaultValue for RebatableFlagColumn, which is
            ''' DBNull.Value unless set otherwise. Code that expects a filled flag on a fresh row
            ''' must set the value itself.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RebatableFlagColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRebatableFlag
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RebateFeeRateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRebateFeeRate
                End Get
            End Property
            
            ''' <summary>
            ''' If ReadOnly is True on IDSourceColumn, writing to it in a row that is already in the
            ''' table throws ReadOnlyException. Values can still be supplied before the row is
            ''' added.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property IDSourceColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnIDSource
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qDerLink1Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqDerLink1
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStockCode2Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqStockCode2
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qDerTypeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqDerType
                End Get
            End Property
            
            ''' <summary>
            ''' Setting Unique to True on qCPCodeColumn fails at once if existing rows already
            ''' repeat a value. Once the setting is in place, adding or editing a row so that it
            ''' repeats a value throws ConstraintException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCPCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqCPCode
                End Get
            End Property
            
            ''' <summary>
            ''' When a filter compares ExchangeColumn with text, the value goes inside single
            ''' quotes, and any quote within it must be doubled. For example, a'b becomes 'a''b'; a
            ''' lone quote breaks the expression parser.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExchangeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnExchange
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MaturityDate1Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMaturityDate1
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property fPriceMultiple1Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnfPriceMultiple1
                End Get
            End Property
            
            ''' <summary>
            ''' Values written through iContractMultipleColumn are converted to the column's
            ''' DataType. If that type is Int32, assigning the string "12" stores 12, while
            ''' assigning "abc" throws ArgumentException and leaves the cell unchanged.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property iContractMultipleColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columniContractMultiple
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property mnSpotMthDepColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnmnSpotMthDep
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property mnBackMthDepColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnmnBackMthDep
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property mnSpreadDepColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnmnSpreadDep
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property mnClearingFeeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnmnClearingFee
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property iMaxContractLimitColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columniMaxContractLimit
                End Get
            End Property
            
            ''' <summary>
            ''' Between BeginEdit and EndEdit, row(vaOptType_PutCallColumn, DataRowVersion.Proposed)
            ''' shows the pending value. CancelEdit discards it and returns the cell to its Current
            ''' value.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property vaOptType_PutCallColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnvaOptType_PutCall
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property vaOptType_AEColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnvaOptType_AE
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property fStrikePriceColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnfStrikePrice
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property vaLinkedAssetColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnvaLinkedAsset
                End Get
            End Property
            
            ''' <summary>
            ''' row.Field(Of T)(fIntRateColumn) with a nullable T maps DBNull.Value to Nothing. With
            ''' a non-nullable T, a null cell throws InvalidCastException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property fIntRateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnfIntRate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property dtLCDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columndtLCD
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property dtNCDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columndtNCD
                End Get
            End Property
            
            ''' <summary>
            ''' Clone and Copy build a new table whose columns are new objects. qCurrencyCodeColumn
            ''' from this table therefore does not index rows of the copy; use the copy's own
            ''' property instead.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCurrencyCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqCurrencyCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property vaFloatIndexColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnvaFloatIndex
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property iFrecuencyColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columniFrecuency
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BasisColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBasis
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFloatCurrencyColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqFloatCurrency
                End Get
            End Property
            
            ''' <summary>
            ''' Select on the table returns an array snapshot of matching rows in its own order.
            ''' Positions in that array are not indexes for Item, and rows added afterwards do not
            ''' appear in it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property iCalcMethodColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columniCalcMethod
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCurrencyPairColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqCurrencyPair
                End Get
            End Property
            
            ''' <summary>
            ''' If the column's Expression is set, its value is computed from other columns, and
            ''' direct writes through AmortYTMColumn throw ReadOnlyException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AmortYTMColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAmortYTM
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccruedInterestSCColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAccruedInterestSC
                End Get
            End Property
            
            ''' <summary>
            ''' AccIntFxColumn, DrAccIntFxColumn and CrAccIntFxColumn each return their own field.
            ''' The same holds for the AmortAccreFX and WTHTax groups below, so a write through one
            ''' member of a group touches only that column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccIntFxColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAccIntFx
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DrAccIntFxColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDrAccIntFx
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CrAccIntFxColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCrAccIntFx
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AmortAccreationSCColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAmortAccreationSC
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AmortAccreFXColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAmortAccreFX
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DrAmortAccreFXColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDrAmortAccreFX
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CrAmortAccreFXColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCrAmortAccreFX
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ECLTestColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnECLTest
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValMethodColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnValMethod
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property WTHTaxColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnWTHTax
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DrWTHTaxColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDrWTHTax
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CrWTHTaxColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCrWTHTax
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CshMstAccruedValuationColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCshMstAccruedValuation
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PreAcqFCColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPreAcqFC
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GLPrefixColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnGLPrefix
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qAgentCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqAgentCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qUTFLinkColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqUTFLink
                End Get
            End Property
            
            ''' <summary>
            ''' ValMethod1Column and ValMethodColumn read two different fields and so name two
            ''' distinct columns. Changing the type or constraints of one leaves the other as it
            ''' was.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValMethod1Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnValMethod1
                End Get
            End Property
            
            ''' <summary>
            ''' Browsable(False) keeps designer property grids from listing Count, so it is reached
            ''' only from code.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(False)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Count includes rows whose RowState is Deleted until AcceptChanges removes
                    ' them. It can therefore exceed the number of rows shown by a default
                    ' DataView, which hides deleted rows. An empty table gives 0.
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Item returns rows in Rows order. Removing the row at index 0 of three shifts the
            ''' rest down, so the former table(1) becomes table(0). A returned row may be Deleted,
            ''' and reading its current values then throws DeletedRowInaccessibleException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pvLorvoVexPositionMstHstGetDerHoldingSelectRow
                Get
                    ' Index is zero-based over Rows, so valid values run from 0 to Count - 1. Any
                    ' other value makes the row collection throw IndexOutOfRangeException. For
                    ' example, with 3 rows table(2) is the last row and table(3) throws. CType
                    ' throws InvalidCastException if the stored row is not a
                    ' pvLorvoVexPositionMstHstGetDerHoldingSelectRow.
                    Return CType(Me.Rows(index),pvLorvoVexPositionMstHstGetDerHoldingSelectRow)
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
