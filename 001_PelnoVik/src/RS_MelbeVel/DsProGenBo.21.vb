' Exposes one typed result table of a DataSet. It has one read-only property per column, each
' handing back the DataColumn held in its matching field, plus a Count read from the row
' collection and a default indexer that returns rows cast to
' pvLorvoVexPositionMstHstGetDerHoldingSelectRow. Callers use them together: they take a row from
' Item, or from For Each over the TypedTableBase, and pass one of the column objects to that row
' to read or write a cell. Every member here reads shared state, either the column fields or Rows,
' and none of them changes it. Option Strict Off permits late binding and implicit narrowing
' conversions, so a cell value of the wrong type shows up as a run-time exception, not a build
' error.
Option Strict Off
Option Explicit On


Namespace RS_MelbeVel
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class pvLorvoVexPositionMstHstGetDerHoldingSelectDataTable
            Inherits TypedTableBase(Of pvLorvoVexPositionMstHstGetDerHoldingSelectRow)
            
            ''' <summary>
            ''' Each column property returns the reference stored in its field, not a copy. Two
            ''' calls therefore give the same DataColumn, and callers can compare the results with
            ''' Is. If the field held Nothing, the getter would return Nothing, and the caller's
            ''' next use of it would fail.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DurationColumn() As DataColumn
                Get
                    ' Passing this object to a row, as row(table.DurationColumn), reaches the cell
                    ' without a lookup by column name. It also keeps working if the column's
                    ' ColumnName is later changed, whereas a string literal index would then fail.
                    Return Me.columnDuration
                End Get
            End Property
            
            ''' <summary>
            ''' DebuggerNonUserCodeAttribute marks the getter as non-user code, so with Just My Code
            ''' enabled the debugger steps past these one-line accessors instead of stopping inside
            ''' them.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MaturityProfitColumn() As DataColumn
                Get
                    ' A cell with no value holds DBNull.Value, not Nothing or zero. Under Option
                    ' Strict Off, converting it to a number or a date, explicitly or implicitly,
                    ' throws InvalidCastException at run time, so test
                    ' row.IsNull(MaturityProfitColumn) before converting.
                    Return Me.columnMaturityProfit
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qInvTypeColumn() As DataColumn
                Get
                    ' The property is ReadOnly, so callers cannot replace the column. They can
                    ' still change members of the returned object, such as Caption, DefaultValue
                    ' or AllowDBNull, and such a change applies to every row of this table at
                    ' once.
                    Return Me.columnqInvType
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BCCColumn() As DataColumn
                Get
                    ' The returned column belongs to this table. Using it as the index on a row of
                    ' a different DataTable raises ArgumentException, even if that table has a
                    ' column with the same name.
                    Return Me.columnBCC
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As DataColumn
                Get
                    ' KeyInByColumn and KeyInBy1Column follow the same split, returning
                    ' columnKeyInBy and columnKeyInBy1 respectively.
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStockCode1Column() As DataColumn
                Get
                    ' qStockCode1Column and qStockCode2Column each return their own field. None of
                    ' the accessors shown has an unnumbered qStockCode, so code that reads a stock
                    ' code must name one of the two numbered properties.
                    Return Me.columnqStockCode1
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qEqtLinkColumn() As DataColumn
                Get
                    ' qEqtLink, qBndLink, qCshLink and qDerLink are four consecutive accessors
                    ' with the same shape. Nothing in them chooses between the four, so a caller
                    ' that needs one link based on another value in the row must make that choice
                    ' itself.
                    Return Me.columnqEqtLink
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qBndLinkColumn() As DataColumn
                Get
                    Return Me.columnqBndLink
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCshLinkColumn() As DataColumn
                Get
                    Return Me.columnqCshLink
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qDerLinkColumn() As DataColumn
                Get
                    ' qDerLinkColumn returns columnqDerLink. The qDerLink1Column property further
                    ' down returns a different field, columnqDerLink1.
                    Return Me.columnqDerLink
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ISINCodeColumn() As DataColumn
                Get
                    ' row(ISINCodeColumn, DataRowVersion.Original) reads the value as it stood at
                    ' the last AcceptChanges, which lets a caller compare the old and new values
                    ' of this cell. A row in the Added state has no Original version, and asking
                    ' for one raises VersionNotFoundException.
                    Return Me.columnISINCode
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qAssetClassColumn() As DataColumn
                Get
                    ' qAssetClassColumn and ComplianceAssetClassColumn below return two different
                    ' fields, so code must read the intended one rather than treating either as
                    ' the source of the other.
                    Return Me.columnqAssetClass
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ComplianceAssetClassColumn() As DataColumn
                Get
                    ' On a row whose RowState is Deleted, reading a cell through any column,
                    ' including this one, throws DeletedRowInaccessibleException. To get the value
                    ' the row had before deletion, pass DataRowVersion.Original with the column.
                    Return Me.columnComplianceAssetClass
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockNameColumn() As DataColumn
                Get
                    ' Expression strings for Select, DataView.RowFilter and Compute take column
                    ' names, not DataColumn objects. Build them from StockNameColumn.ColumnName
                    ' rather than a literal, and wrap the name in square brackets if it contains
                    ' spaces or symbols.
                    Return Me.columnStockName
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DescriptionColumn() As DataColumn
                Get
                    Return Me.columnDescription
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qProductType1Column() As DataColumn
                Get
                    ' DataColumn.Ordinal gives this column's current position in Columns. That
                    ' position shifts if an earlier column is removed, so store the DataColumn
                    ' this property returns rather than a saved index number.
                    Return Me.columnqProductType1
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property IssuedSizeColumn() As DataColumn
                Get
                    ' The getter performs no checks. Rules such as AllowDBNull, MaxLength and
                    ' Unique are set on the returned DataColumn and are enforced only when a row
                    ' value changes. For example, assigning DBNull.Value to a column with
                    ' AllowDBNull set to False raises NoNullAllowedException.
                    Return Me.columnIssuedSize
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qIssuerCodeColumn() As DataColumn
                Get
                    Return Me.columnqIssuerCode
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qKLSESectorColumn() As DataColumn
                Get
                    ' Writing a cell in this column raises the table's ColumnChanging and
                    ' ColumnChanged events. Comparing e.Column with this property using Is tells a
                    ' handler which cell is changing, without comparing names as strings.
                    Return Me.columnqKLSESector
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qIntSector1Column() As DataColumn
                Get
                    Return Me.columnqIntSector1
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qAssetAccTypeColumn() As DataColumn
                Get
                    Return Me.columnqAssetAccType
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockCurrencyColumn() As DataColumn
                Get
                    ' StockCurrency, qCurrencyCode, qFloatCurrency and qCurrencyPair each come
                    ' from a separate field in this class. Reading one gives no value for the
                    ' others.
                    Return Me.columnStockCurrency
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCountryIDColumn() As DataColumn
                Get
                    Return Me.columnqCountryID
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property InactiveColumn() As DataColumn
                Get
                    ' The getters add no conversion or defaulting. A cell read through
                    ' InactiveColumn, or any of the flag columns such as ListedFlag or
                    ' IslamicFlag, comes back as an Object of the column's DataType, or as
                    ' DBNull.Value.
                    Return Me.columnInactive
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockCycleColumn() As DataColumn
                Get
                    Return Me.columnStockCycle
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LowCostMVColumn() As DataColumn
                Get
                    ' To total this column across rows, call Compute with
                    ' LowCostMVColumn.ColumnName inside the aggregate expression. Cells that hold
                    ' DBNull are skipped by aggregates such as Sum, so an empty table returns
                    ' DBNull rather than zero.
                    Return Me.columnLowCostMV
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ListedFlagColumn() As DataColumn
                Get
                    Return Me.columnListedFlag
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property IslamicFlagColumn() As DataColumn
                Get
                    Return Me.columnIslamicFlag
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDate1Column() As DataColumn
                Get
                    Return Me.columnKeyInDate1
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInBy1Column() As DataColumn
                Get
                    Return Me.columnKeyInBy1
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RebatableFlagColumn() As DataColumn
                Get
                    ' RebatableFlagColumn and RebateFeeRateColumn are independent accessors.
                    ' Nothing in them makes a rate depend on the flag, so any rule linking the two
                    ' cells must be enforced by the caller.
                    Return Me.columnRebatableFlag
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RebateFeeRateColumn() As DataColumn
                Get
                    Return Me.columnRebateFeeRate
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property IDSourceColumn() As DataColumn
                Get
                    ' A row created by NewRow can already be written through this column before it
                    ' is added to the table. It counts toward Count only after it is added to
                    ' Rows.
                    Return Me.columnIDSource
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qDerLink1Column() As DataColumn
                Get
                    Return Me.columnqDerLink1
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStockCode2Column() As DataColumn
                Get
                    Return Me.columnqStockCode2
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qDerTypeColumn() As DataColumn
                Get
                    ' Each getter stands on its own. Removing or renaming one leaves the others
                    ' working, but every caller that uses the removed property stops compiling.
                    Return Me.columnqDerType
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCPCodeColumn() As DataColumn
                Get
                    Return Me.columnqCPCode
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExchangeColumn() As DataColumn
                Get
                    Return Me.columnExchange
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MaturityDate1Column() As DataColumn
                Get
                    ' This getter returns columnMaturityDate1. None of the accessors shown is
                    ' named MaturityDateColumn, so the numeral is part of the name callers must
                    ' use.
                    Return Me.columnMaturityDate1
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property fPriceMultiple1Column() As DataColumn
                Get
                    ' fPriceMultiple1Column and iContractMultipleColumn come from separate fields.
                    ' Any product of the two cells is the caller's job, because neither getter
                    ' computes anything.
                    Return Me.columnfPriceMultiple1
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property iContractMultipleColumn() As DataColumn
                Get
                    Return Me.columniContractMultiple
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property mnSpotMthDepColumn() As DataColumn
                Get
                    Return Me.columnmnSpotMthDep
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property mnBackMthDepColumn() As DataColumn
                Get
                    ' mnSpotMthDep, mnBackMthDep, mnSpreadDep and mnClearingFee are grouped
                    ' together, but each one simply returns its own field, with no totals or links
                    ' between them.
                    Return Me.columnmnBackMthDep
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property mnSpreadDepColumn() As DataColumn
                Get
                    Return Me.columnmnSpreadDep
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property mnClearingFeeColumn() As DataColumn
                Get
                    Return Me.columnmnClearingFee
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property iMaxContractLimitColumn() As DataColumn
                Get
                    Return Me.columniMaxContractLimit
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property vaOptType_PutCallColumn() As DataColumn
                Get
                    ' vaOptType_PutCall and vaOptType_AE are separate columns. Setting one cell
                    ' does not fill in the other through anything in this class.
                    Return Me.columnvaOptType_PutCall
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property vaOptType_AEColumn() As DataColumn
                Get
                    Return Me.columnvaOptType_AE
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property fStrikePriceColumn() As DataColumn
                Get
                    ' Assigning row(fStrikePriceColumn) = value converts the value to the column's
                    ' DataType. A value that cannot be converted, such as non-numeric text for a
                    ' numeric column, raises ArgumentException.
                    Return Me.columnfStrikePrice
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property vaLinkedAssetColumn() As DataColumn
                Get
                    Return Me.columnvaLinkedAsset
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property fIntRateColumn() As DataColumn
                Get
                    ' Like every column here, fIntRate returns DBNull.Value for an empty cell, so
                    ' arithmetic on the raw Object under Option Strict Off must first rule out
                    ' DBNull.
                    Return Me.columnfIntRate
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property dtLCDColumn() As DataColumn
                Get
                    ' dtLCDColumn and dtNCDColumn below are separate fields. An empty date cell
                    ' holds DBNull.Value, not DateTime.MinValue, so a test for MinValue does not
                    ' detect a missing date.
                    Return Me.columndtLCD
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property dtNCDColumn() As DataColumn
                Get
                    Return Me.columndtNCD
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCurrencyCodeColumn() As DataColumn
                Get
                    Return Me.columnqCurrencyCode
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property vaFloatIndexColumn() As DataColumn
                Get
                    Return Me.columnvaFloatIndex
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property iFrecuencyColumn() As DataColumn
                Get
                    ' Filter and Compute expressions must use the column's ColumnName exactly as
                    ' the column holds it. The spelling of this property name does not guarantee
                    ' that text, so read it from iFrecuencyColumn.ColumnName.
                    Return Me.columniFrecuency
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BasisColumn() As DataColumn
                Get
                    Return Me.columnBasis
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFloatCurrencyColumn() As DataColumn
                Get
                    Return Me.columnqFloatCurrency
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property iCalcMethodColumn() As DataColumn
                Get
                    ' iCalcMethodColumn exposes only the column object. Nothing in this class
                    ' interprets the stored value or switches on it.
                    Return Me.columniCalcMethod
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCurrencyPairColumn() As DataColumn
                Get
                    Return Me.columnqCurrencyPair
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AmortYTMColumn() As DataColumn
                Get
                    ' AmortYTM is read and written the same way as the other columns. Callers
                    ' doing date or money arithmetic on it should first check IsNull and then
                    ' convert explicitly.
                    Return Me.columnAmortYTM
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccruedInterestSCColumn() As DataColumn
                Get
                    Return Me.columnAccruedInterestSC
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccIntFxColumn() As DataColumn
                Get
                    ' AccIntFx has Dr and Cr companions, as do AmortAccreFX and WTHTax, which
                    ' makes nine properties that each return their own field. Nothing in these
                    ' accessors keeps a total in step with its Dr and Cr parts when values change.
                    Return Me.columnAccIntFx
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DrAccIntFxColumn() As DataColumn
                Get
                    Return Me.columnDrAccIntFx
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CrAccIntFxColumn() As DataColumn
                Get
                    Return Me.columnCrAccIntFx
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AmortAccreationSCColumn() As DataColumn
                Get
                    Return Me.columnAmortAccreationSC
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AmortAccreFXColumn() As DataColumn
                Get
                    Return Me.columnAmortAccreFX
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DrAmortAccreFXColumn() As DataColumn
                Get
                    Return Me.columnDrAmortAccreFX
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CrAmortAccreFXColumn() As DataColumn
                Get
                    Return Me.columnCrAmortAccreFX
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ECLTestColumn() As DataColumn
                Get
                    ' ECLTestColumn returns columnECLTest unchanged. The getter does not evaluate
                    ' or validate the cell contents.
                    Return Me.columnECLTest
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValMethodColumn() As DataColumn
                Get
                    ' ValMethodColumn returns columnValMethod, and ValMethod1Column below returns
                    ' columnValMethod1. Pick the property for the cell intended.
                    Return Me.columnValMethod
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property WTHTaxColumn() As DataColumn
                Get
                    Return Me.columnWTHTax
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DrWTHTaxColumn() As DataColumn
                Get
                    Return Me.columnDrWTHTax
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CrWTHTaxColumn() As DataColumn
                Get
                    Return Me.columnCrWTHTax
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CshMstAccruedValuationColumn() As DataColumn
                Get
                    ' CshMstAccruedValuationColumn is a plain accessor like the rest. Reading a
                    ' value through it on a Deleted row still needs DataRowVersion.Original.
                    Return Me.columnCshMstAccruedValuation
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PreAcqFCColumn() As DataColumn
                Get
                    Return Me.columnPreAcqFC
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GLPrefixColumn() As DataColumn
                Get
                    ' GLPrefixColumn returns columnGLPrefix. If a caller joins the cell to other
                    ' text, it should test for DBNull first, because the getter returns the column
                    ' and not a string.
                    Return Me.columnGLPrefix
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qAgentCodeColumn() As DataColumn
                Get
                    Return Me.columnqAgentCode
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qUTFLinkColumn() As DataColumn
                Get
                    ' qUTFLinkColumn follows the same shape as the other link accessors. It is
                    ' backed by its own field, columnqUTFLink.
                    Return Me.columnqUTFLink
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValMethod1Column() As DataColumn
                Get
                    Return Me.columnValMethod1
                End Get
            End Property
            
            ''' <summary>
            ''' System.ComponentModel.Browsable(False) hides Count from designer property grids. It
            ''' has no effect on code that reads the property.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(False)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Rows.Count includes rows marked Deleted until AcceptChanges removes them,
                    ' but not rows made by NewRow and never added. For example, with 3 loaded
                    ' rows, calling Delete on one still gives 3; after AcceptChanges it gives 2;
                    ' adding a new row then gives 3.
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Default lets callers write table(i) for table.Item(i), usually in For i = 0 To
            ''' t.Count - 1. A Deleted row keeps its index and is still returned here. Calling
            ''' Delete on an Added row removes it from Rows at once, which shifts the index of every
            ''' later row.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pvLorvoVexPositionMstHstGetDerHoldingSelectRow
                Get
                    ' CType is a checked cast, so a row in Rows that is not a
                    ' pvLorvoVexPositionMstHstGetDerHoldingSelectRow raises InvalidCastException
                    ' instead of returning Nothing. An index below zero, or equal to or above
                    ' Rows.Count, raises IndexOutOfRangeException from the row collection. With 3
                    ' rows, only 0, 1 and 2 are valid, and Item(Count) always fails.
                    Return CType(Me.Rows(index),pvLorvoVexPositionMstHstGetDerHoldingSelectRow)
                End Get
            End Property
            
            ''' <summary>
            ''' This event belongs to the step before an edit, add or delete takes effect on a row.
            ''' A handler that throws stops that change, and the exception reaches the code that
            ''' made the edit, so checks that must block a change belong here.
            ''' </summary>
            ''' <summary>
            ''' This event comes after the change has been applied to the row. Throwing from a
            ''' handler here does not undo the edit, so rejecting bad values belongs on the changing
            ''' event instead. Both events use the same typed handler, so subscribers get the typed
            ''' row without a cast.
            ''' </summary>
        End Class
        
    End Class
    
End Namespace
