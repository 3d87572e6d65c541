' Exposes, inside the typed DataSet DsProGenBo, the column accessors, row count, typed row indexer
' and row-change events of one nested table. Each column property returns the DataColumn held in a
' matching private field, so callers can index rows, test for DBNull or read original values
' through a column object instead of a name string. Count and the default Item property both read
' through the table's Rows collection, and Item casts each DataRow to the table's own row type.
' The Partial classes merge at compile time with any other Partial declarations of the same names
' into single types.
Namespace RS_GarleNo
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class pvLorvoVexPositionMstHstGetDerHoldingSelectDataTable
            Inherits Global.System.Data.TypedTableBase(Of pvLorvoVexPositionMstHstGetDerHoldingSelectRow)
            
            ''' <summary>
            ''' Returns the stored DataColumn object itself rather than a copy, so every call yields
            ''' the same instance while the field is unchanged and reference comparisons between
            ''' columns hold. DebuggerNonUserCode makes a Just My Code debugger step over this
            ''' getter.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DurationColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDuration
                End Get
            End Property
            
            ''' <summary>
            ''' Indexing a row with this column object, as row(table.MaturityProfitColumn), skips
            ''' the name lookup that row("MaturityProfit") performs on every access.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MaturityProfitColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMaturityProfit
                End Get
            End Property
            
            ''' <summary>
            ''' Gives the qInvType column; pass it to DataRow.IsNull before reading, because reading
            ''' a DBNull cell into a typed variable fails with a cast error.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qInvTypeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqInvType
                End Get
            End Property
            
            ''' <summary>
            ''' The property has no setter, so callers cannot swap the BCC column out, but settings
            ''' on the returned DataColumn, such as Caption or DefaultValue, can still be changed
            ''' through it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BCCColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBCC
                End Get
            End Property
            
            ''' <summary>
            ''' KeyInDate is a separate column from KeyInDate1 further down, with its own field, so
            ''' code must pick the right one; the two return different DataColumn objects.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the KeyInBy column, which is distinct from KeyInBy1; a value written through
            ''' one accessor is not visible through the other.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            ''' <summary>
            ''' qStockCode1 and qStockCode2 are separate columns, each backed by its own field; the
            ''' numeric suffix is part of the name and does not index into a list.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStockCode1Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqStockCode1
                End Get
            End Property
            
            ''' <summary>
            ''' row(column, DataRowVersion.Original) with this column reads the qEqtLink value as it
            ''' stood before the row's pending edits, once the row has an original version.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qEqtLinkColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqEqtLink
                End Get
            End Property
            
            ''' <summary>
            ''' The ColumnName of the returned object is the text to use when building
            ''' DataView.RowFilter or Sort strings for qBndLink, which keeps filters in step with
            ''' the schema.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qBndLinkColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqBndLink
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the qCshLink column object; DataColumn.DataType on it reports the stored
            ''' type without reading any row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCshLinkColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqCshLink
                End Get
            End Property
            
            ''' <summary>
            ''' qDerLink differs from qDerLink1 below; each accessor returns a different column, so
            ''' joins or lookups must name the intended one.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qDerLinkColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqDerLink
                End Get
            End Property
            
            ''' <summary>
            ''' The column's Ordinal gives its position in the table's Columns collection, usable
            ''' with row(ordinal) when a position is needed instead of the object.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ISINCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnISINCode
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the qAssetClass column; its AllowDBNull setting decides whether a row may be
            ''' committed with this cell empty.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qAssetClassColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqAssetClass
                End Get
            End Property
            
            ''' <summary>
            ''' ComplianceAssetClass and qAssetClass are distinct columns with separate fields, so
            ''' reading one never yields the other's value.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ComplianceAssetClassColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnComplianceAssetClass
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the StockName column object; binding a grid column to its ColumnName shows
            ''' the column's values in each row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockNameColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnStockName
                End Get
            End Property
            
            ''' <summary>
            ''' Setting ReadOnly on the returned Description column makes any later write through a
            ''' row raise ReadOnlyException, since the DataColumn is shared by every row of the
            ''' table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDescription
                End Get
            End Property
            
            ''' <summary>
            ''' The trailing 1 in qProductType1 is part of the column's name; the accessor returns
            ''' that column and no other.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qProductType1Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqProductType1
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the IssuedSize column; row.IsNull(IssuedSizeColumn) distinguishes a missing
            ''' value from one that is present.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property IssuedSizeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnIssuedSize
                End Get
            End Property
            
            ''' <summary>
            ''' Passing the qIssuerCode column object to row methods ties the code to this table's
            ''' schema, so renaming the column breaks nothing that uses the object.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qIssuerCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqIssuerCode
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the qKLSESector column held in its private field; the getter does no work
            ''' beyond that read.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qKLSESectorColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqKLSESector
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the qIntSector1 column; like every accessor here, it reads the field and
            ''' adds no lookup or check.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qIntSector1Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqIntSector1
                End Get
            End Property
            
            ''' <summary>
            ''' The qAssetAccType column object can be compared by reference with a column taken
            ''' from a row's Table.Columns to confirm both refer to the same column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qAssetAccTypeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqAssetAccType
                End Get
            End Property
            
            ''' <summary>
            ''' StockCurrency is distinct from qCurrencyCode and qFloatCurrency further down; each
            ''' has its own field and accessor.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockCurrencyColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnStockCurrency
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the qCountryID column; DataColumn.DefaultValue on it sets the value new rows
            ''' receive when none is assigned.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCountryIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqCountryID
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the Inactive column without checking its type; callers should read DataType
            ''' rather than assume one from the name.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property InactiveColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnInactive
                End Get
            End Property
            
            ''' <summary>
            ''' The StockCycle accessor follows the same pattern as the others: a read-only property
            ''' returning its matching private field.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockCycleColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnStockCycle
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the LowCostMV column; row(LowCostMVColumn, DataRowVersion.Current) reads the
            ''' value after pending edits.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LowCostMVColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnLowCostMV
                End Get
            End Property
            
            ''' <summary>
            ''' ListedFlag is read through this column object; a DBNull cell must be tested with
            ''' IsNull before conversion.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ListedFlagColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnListedFlag
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the IslamicFlag column; its ColumnName is the key to use in Select filter
            ''' expressions on the table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property IslamicFlagColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnIslamicFlag
                End Get
            End Property
            
            ''' <summary>
            ''' KeyInDate1 is its own column, backed by columnKeyInDate1 and separate from
            ''' KeyInDate; edits to one leave the other untouched.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDate1Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnKeyInDate1
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the KeyInBy1 column, which is separate from KeyInBy; both can appear in the
            ''' same row with different values.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInBy1Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnKeyInBy1
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the RebatableFlag column object, letting callers iterate rows and read this
            ''' cell by object rather than by string.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RebatableFlagColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRebatableFlag
                End Get
            End Property
            
            ''' <summary>
            ''' RebateFeeRate is read through this column; check Caption or DataType on it before
            ''' formatting, since the getter makes no conversion.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RebateFeeRateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRebateFeeRate
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the IDSource column; HasVersion on a row tells whether an original value for
            ''' it can be read before requesting one.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property IDSourceColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnIDSource
                End Get
            End Property
            
            ''' <summary>
            ''' qDerLink1 is a separate column from qDerLink, with its own backing field; the
            ''' accessors are not aliases.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qDerLink1Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqDerLink1
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the qStockCode2 column, distinct from qStockCode1; each holds its own value
            ''' per row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStockCode2Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqStockCode2
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the qDerType column object held in columnqDerType.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qDerTypeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqDerType
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the qCPCode column; its ColumnName can be passed to DataView.ToTable to
            ''' project just this column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCPCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqCPCode
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the Exchange column; row-level reads with this object avoid mistyped name
            ''' strings, which would otherwise fail only at run time.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExchangeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnExchange
                End Get
            End Property
            
            ''' <summary>
            ''' MaturityDate1 is the only maturity-date column accessor in this table; the suffix is
            ''' part of its name.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MaturityDate1Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMaturityDate1
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the fPriceMultiple1 column; the getter performs no scaling, so any
            ''' multiplication by it happens in caller code.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property fPriceMultiple1Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnfPriceMultiple1
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the iContractMultiple column object; its DataType shows how the stored value
            ''' must be converted when read.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property iContractMultipleColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columniContractMultiple
                End Get
            End Property
            
            ''' <summary>
            ''' mnSpotMthDep, mnBackMthDep and mnSpreadDep are three separate columns, each with its
            ''' own accessor and backing field.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property mnSpotMthDepColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnmnSpotMthDep
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the mnBackMthDep column, read independently of mnSpotMthDep above.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property mnBackMthDepColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnmnBackMthDep
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the mnSpreadDep column; no value is derived here from the other two columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property mnSpreadDepColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnmnSpreadDep
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the mnClearingFee column held in columnmnClearingFee, with no calculation in
            ''' the getter.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property mnClearingFeeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnmnClearingFee
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the iMaxContractLimit column; the accessor enforces no limit itself, so
            ''' checks against it belong to callers.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property iMaxContractLimitColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columniMaxContractLimit
                End Get
            End Property
            
            ''' <summary>
            ''' vaOptType_PutCall and vaOptType_AE are separate columns; the underscore is part of
            ''' each name.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property vaOptType_PutCallColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnvaOptType_PutCall
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the vaOptType_AE column object from its private field.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property vaOptType_AEColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnvaOptType_AE
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the fStrikePrice column; IsNull on a row tells an empty strike cell from a
            ''' stored zero.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property fStrikePriceColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnfStrikePrice
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the vaLinkedAsset column; reference equality with other column objects
            ''' identifies it without comparing names.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property vaLinkedAssetColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnvaLinkedAsset
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the fIntRate column; the getter does not convert or round the stored rate.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property fIntRateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnfIntRate
                End Get
            End Property
            
            ''' <summary>
            ''' dtLCD and dtNCD are two distinct columns with separate fields; each accessor returns
            ''' only its own.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property dtLCDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columndtLCD
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the dtNCD column, independent of dtLCD above.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property dtNCDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columndtNCD
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the qCurrencyCode column, distinct from StockCurrency, qFloatCurrency and
            ''' qCurrencyPair.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCurrencyCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqCurrencyCode
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the vaFloatIndex column object kept in columnvaFloatIndex.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property vaFloatIndexColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnvaFloatIndex
                End Get
            End Property
            
            ''' <summary>
            ''' The spelling iFrecuency is the column's actual name, and the property and field
            ''' match it; correcting only one of them would break the link.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property iFrecuencyColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columniFrecuency
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the Basis column; ColumnName on it gives the string used by filter and sort
            ''' expressions.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BasisColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBasis
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the qFloatCurrency column, separate from qCurrencyCode, so the two may hold
            ''' different values in the same row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFloatCurrencyColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqFloatCurrency
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the iCalcMethod column; no method is chosen here, as the getter only reads
            ''' the field.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property iCalcMethodColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columniCalcMethod
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the qCurrencyPair column held in columnqCurrencyPair.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCurrencyPairColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqCurrencyPair
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the AmortYTM column object; the value is stored data, not computed by this
            ''' accessor.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AmortYTMColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAmortYTM
                End Get
            End Property
            
            ''' <summary>
            ''' AccruedInterestSC and AccIntFx are separate columns; neither accessor derives one
            ''' from the other.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccruedInterestSCColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAccruedInterestSC
                End Get
            End Property
            
            ''' <summary>
            ''' AccIntFx sits beside DrAccIntFx and CrAccIntFx, three columns with three separate
            ''' backing fields.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccIntFxColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAccIntFx
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the DrAccIntFx column, distinct from CrAccIntFx; writes to one do not touch
            ''' the other.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DrAccIntFxColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDrAccIntFx
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the CrAccIntFx column from its own field.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CrAccIntFxColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCrAccIntFx
                End Get
            End Property
            
            ''' <summary>
            ''' The spelling AmortAccreationSC is the column's actual name and must be used exactly
            ''' in name-based lookups such as row("AmortAccreationSC").
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AmortAccreationSCColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAmortAccreationSC
                End Get
            End Property
            
            ''' <summary>
            ''' AmortAccreFX, DrAmortAccreFX and CrAmortAccreFX are three separate columns, each
            ''' returned by its own accessor.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AmortAccreFXColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAmortAccreFX
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the DrAmortAccreFX column held in columnDrAmortAccreFX.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DrAmortAccreFXColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDrAmortAccreFX
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the CrAmortAccreFX column; no sum or difference with the Dr column is formed
            ''' here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CrAmortAccreFXColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCrAmortAccreFX
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the ECLTest column object; its DataType shows what kind of value each row
            ''' stores.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ECLTestColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnECLTest
                End Get
            End Property
            
            ''' <summary>
            ''' ValMethod and ValMethod1 are distinct columns; pick the accessor that matches the
            ''' intended column, because they are not aliases.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValMethodColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnValMethod
                End Get
            End Property
            
            ''' <summary>
            ''' WTHTax, DrWTHTax and CrWTHTax are three separate columns with their own accessors.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property WTHTaxColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnWTHTax
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the DrWTHTax column from columnDrWTHTax.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DrWTHTaxColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDrWTHTax
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the CrWTHTax column from columnCrWTHTax.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CrWTHTaxColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCrWTHTax
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the CshMstAccruedValuation column; the getter reads the field and does no
            ''' valuation.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CshMstAccruedValuationColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCshMstAccruedValuation
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the PreAcqFC column object kept in columnPreAcqFC.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PreAcqFCColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPreAcqFC
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the GLPrefix column; any string building from it happens in caller code.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GLPrefixColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnGLPrefix
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the qAgentCode column held in columnqAgentCode.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qAgentCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqAgentCode
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the qUTFLink column, which is separate from qEqtLink, qBndLink, qCshLink and
            ''' qDerLink.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qUTFLinkColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqUTFLink
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the ValMethod1 column, the last column accessor here, distinct from
            ''' ValMethod.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValMethod1Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnValMethod1
                End Get
            End Property
            
            ''' <summary>
            ''' Browsable(False) hides Count from property grids and designers, so it does not
            ''' appear among the table's bindable properties.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(False)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Counts every DataRow in Rows, including rows marked Deleted but not yet
                    ' removed by AcceptChanges; with three rows, one deleted and not accepted,
                    ' Count returns 3.
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Default property: table(i) returns the row at position i already typed, with no cast
            ''' needed by the caller.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pvLorvoVexPositionMstHstGetDerHoldingSelectRow
                Get
                    ' Valid indexes run from 0 to Count - 1; table(Count) throws
                    ' IndexOutOfRangeException from the Rows collection. CType succeeds only when
                    ' the stored row is of the typed row class.
                    Return CType(Me.Rows(index),pvLorvoVexPositionMstHstGetDerHoldingSelectRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Handlers attach with AddHandler or Handles and receive the typed row-change
            ''' arguments; with no handler attached, a RaiseEvent in VB does nothing.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvLorvoVexPositionMstHstGetDerHoldingSelectRowChanging As pvLorvoVexPositionMstHstGetDerHoldingSelectRowChangeEventHandler
            
            ''' <summary>
            ''' Paired with the Changing event above, this one is declared for after the row change,
            ''' and it uses the same handler delegate type.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvLorvoVexPositionMstHstGetDerHoldingSelectRowChanged As pvLorvoVexPositionMstHstGetDerHoldingSelectRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
