Option Strict On
Option Explicit On


Namespace RS_OmgeoAdapter
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class pvLorvoVexPositionMstHstGetEqtHoldingSelectDataTable
            Inherits Global.System.Data.TypedTableBase(Of pvLorvoVexPositionMstHstGetEqtHoldingSelectRow)
            
            ''' <summary>
            ''' Each Column property returns the DataColumn object held in its field, so callers can
            ''' index a row by column object instead of by name. A misspelt property name fails at
            ''' build time, while a misspelt name string fails only at run time. The class is
            ''' Partial, so additions belong in a separate partial file: the TypedDataSetGenerator
            ''' attribute marks this file as tool-written, and regenerating the service reference
            ''' rewrites it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AmortAccreationColumn() As Global.System.Data.DataColumn
                Get
                    ' The getter returns whatever the field holds. If the field has not been
                    ' assigned, the result is Nothing, and the first use of it raises
                    ' NullReferenceException.
                    Return Me.columnAmortAccreation
                End Get
            End Property
            
            ''' <summary>
            ''' DebuggerNonUserCode makes the debugger treat these getters as non-user code, so with
            ''' Just My Code on, stepping passes over them and does not stop inside.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DRAmortAccreColumn() As Global.System.Data.DataColumn
                Get
                    ' The property has no setter, so callers cannot swap another column in through
                    ' it. They still receive the DataColumn reference, not a copy, so changing a
                    ' property such as ColumnName on the returned object changes the column itself
                    ' for every other caller of DRAmortAccreColumn.
                    Return Me.columnDRAmortAccre
                End Get
            End Property
            
            ''' <summary>
            ''' GeneratedCodeAttribute only records the tool name and version as metadata and does
            ''' not change what the getter returns. Code-analysis tools commonly read it to leave
            ''' tool-written members out of their warnings.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRAmortAccreColumn() As Global.System.Data.DataColumn
                Get
                    ' A cell holding DBNull comes back from row(CRAmortAccreColumn) as
                    ' DBNull.Value, not Nothing. Under Option Strict On, a CType of that value to
                    ' a numeric type throws InvalidCastException, so call
                    ' row.IsNull(CRAmortAccreColumn) before converting.
                    Return Me.columnCRAmortAccre
                End Get
            End Property
            
            ''' <summary>
            ''' DiminutionColumn, DRDiminutionColumn and CRDiminutionColumn each return their own
            ''' field, as the three AmortAccre accessors do. Choosing the wrong member of such a
            ''' group compiles and runs, and it reads or writes a different cell.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DiminutionColumn() As Global.System.Data.DataColumn
                Get
                    ' Indexing a DataRow with this column object avoids the search of the table's
                    ' columns that row("name") performs on every call, which adds up in loops over
                    ' many rows.
                    Return Me.columnDiminution
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DRDiminutionColumn() As Global.System.Data.DataColumn
                Get
                    ' Passing DRDiminutionColumn to a DataRow of a different DataTable throws
                    ' ArgumentException, because a DataColumn works only with rows of the table
                    ' that owns it. A row imported into another table must be indexed with that
                    ' table's column object.
                    Return Me.columnDRDiminution
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRDiminutionColumn() As Global.System.Data.DataColumn
                Get
                    ' Setting a cell through CRDiminutionColumn raises the table's ColumnChanging
                    ' and ColumnChanged events with this same object in e.Column, so a handler can
                    ' test e.Column Is CRDiminutionColumn rather than comparing name strings.
                    Return Me.columnCRDiminution
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qBankAccNoColumn() As Global.System.Data.DataColumn
                Get
                    ' row(qBankAccNoColumn, DataRowVersion.Original) reads the value as it stood
                    ' at the last accepted state. A row added since then has no Original version,
                    ' and that call throws VersionNotFoundException.
                    Return Me.columnqBankAccNo
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qIntSectorColumn() As Global.System.Data.DataColumn
                Get
                    ' qIntSectorColumn and qIntSector1Column are backed by two separate fields.
                    ' Swapping one for the other reads a different column's value with no error.
                    Return Me.columnqIntSector
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qRankColumn() As Global.System.Data.DataColumn
                Get
                    ' The getter does no lookup, allocation or check and only returns the field.
                    ' Caching qRankColumn in a local before a loop therefore helps readability
                    ' rather than speed.
                    Return Me.columnqRank
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BoardColumn() As Global.System.Data.DataColumn
                Get
                    ' BoardColumn and Board1Column are separate columns with separate fields. Code
                    ' that reads one does not see values stored in the other.
                    Return Me.columnBoard
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CloseCycleColumn() As Global.System.Data.DataColumn
                Get
                    ' DataTable.Select and DataView.RowFilter take column names as text, not
                    ' DataColumn objects. Building that text from CloseCycleColumn.ColumnName
                    ' keeps the filter tied to the column, not to a name typed out again.
                    Return Me.columnCloseCycle
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LCDColumn() As Global.System.Data.DataColumn
                Get
                    ' row(LCDColumn) returns Object. With Option Strict On, assigning that to a
                    ' typed variable needs an explicit CType or DirectCast at the call site,
                    ' because the compiler rejects the implicit narrowing.
                    Return Me.columnLCD
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NCDColumn() As Global.System.Data.DataColumn
                Get
                    ' Assigning row(NCDColumn) = value converts the value to the column's
                    ' DataType. A value that cannot be converted throws ArgumentException, and the
                    ' message names the column and the expected type.
                    Return Me.columnNCD
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BndCalc_cColumn() As Global.System.Data.DataColumn
                Get
                    ' Each accessor name is its field name with the column prefix removed and
                    ' Column appended, so columnBndCalc_c becomes BndCalc_cColumn. Underscores and
                    ' letter case carry through unchanged, which matters when searching for uses
                    ' before a rename.
                    Return Me.columnBndCalc_c
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExFaceValueColumn() As Global.System.Data.DataColumn
                Get
                    ' When ExFaceValueColumn.AllowDBNull is False, writing DBNull.Value through it
                    ' throws NoNullAllowedException. Check that flag before storing an empty value
                    ' taken from an outside source.
                    Return Me.columnExFaceValue
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExPreAcqColumn() As Global.System.Data.DataColumn
                Get
                    ' ExPreAcqColumn, ExPreAcqSCColumn and PreAcqSCColumn return three distinct
                    ' fields whose names differ only by prefix or suffix. A value written through
                    ' one is not visible through the other two.
                    Return Me.columnExPreAcq
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExPreAcqSCColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnExPreAcqSC
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PreAcqSCColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPreAcqSC
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TestValueColumn() As Global.System.Data.DataColumn
                Get
                    ' DataTable.Compute takes expression text, so a total for a numeric column
                    ' here is written as Compute("Sum([" & TestValueColumn.ColumnName & "])", "").
                    ' On a table with no rows, Sum yields DBNull.Value rather than 0, so test the
                    ' result before converting it.
                    Return Me.columnTestValue
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property vaHedgeTagKeyColumn() As Global.System.Data.DataColumn
                Get
                    ' DataView.Sort also takes names, as in view.Sort = "[" &
                    ' vaHedgeTagKeyColumn.ColumnName & "] ASC". The square brackets let a name
                    ' that holds spaces or symbols parse. Without them, such a name makes the Sort
                    ' assignment throw.
                    Return Me.columnvaHedgeTagKey
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property iMultiEvtFlagColumn() As Global.System.Data.DataColumn
                Get
                    ' During an edit opened with BeginEdit, row(iMultiEvtFlagColumn) returns the
                    ' Proposed value. row(iMultiEvtFlagColumn, DataRowVersion.Current) still
                    ' returns the value from before the edit until EndEdit or CancelEdit runs.
                    Return Me.columniMultiEvtFlag
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property fPriceMultipleColumn() As Global.System.Data.DataColumn
                Get
                    ' For a Double column, row.Field(Of Double?)(fPriceMultipleColumn) from
                    ' DataSetExtensions, the library TypedTableBase comes from, reads the cell
                    ' typed and turns DBNull into Nothing. Asking for plain Double instead makes a
                    ' DBNull cell throw InvalidCastException.
                    Return Me.columnfPriceMultiple
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property fRefPriceColumn() As Global.System.Data.DataColumn
                Get
                    ' Writing through fRefPriceColumn marks an Unchanged row as Modified.
                    ' RejectChanges then restores the Original value of this cell, together with
                    ' every other cell changed in that row since the last AcceptChanges.
                    Return Me.columnfRefPrice
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property iDeltaColumn() As Global.System.Data.DataColumn
                Get
                    ' table.Columns.IndexOf(iDeltaColumn) gives the column's position in the
                    ' table, or -1 when that object is not in the table's Columns collection.
                    Return Me.columniDelta
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValFlagColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnValFlag
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DurationColumn() As Global.System.Data.DataColumn
                Get
                    ' row(DurationColumn.Ordinal) reaches the cell by position. Ordinals shift
                    ' when columns are inserted or removed, while the column object keeps pointing
                    ' at the same column.
                    Return Me.columnDuration
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MaturityProfitColumn() As Global.System.Data.DataColumn
                Get
                    ' Clone copies the table's columns but no rows, and the clone's columns are
                    ' new objects. MaturityProfitColumn of this table therefore cannot index rows
                    ' of the clone, and trying it throws ArgumentException.
                    Return Me.columnMaturityProfit
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qInvTypeColumn() As Global.System.Data.DataColumn
                Get
                    ' DataRow.SetNull is protected, so outside code clears this cell with
                    ' row(qInvTypeColumn) = DBNull.Value. After that, row.IsNull(qInvTypeColumn)
                    ' returns True.
                    Return Me.columnqInvType
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BCCColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBCC
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As Global.System.Data.DataColumn
                Get
                    ' KeyInDateColumn and KeyInDate1Column, like KeyInByColumn and KeyInBy1Column,
                    ' are distinct columns. Each pair holds two independent values per row.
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
                    ' qEqtLinkColumn and qEqtLink1Column return different DataColumn objects. A
                    ' row indexed by one does not give the value of the other.
                    Return Me.columnqEqtLink
                End Get
            End Property
            
            ''' <summary>
            ''' qBndLinkColumn, qCshLinkColumn and qDerLinkColumn each return a different field. A
            ''' link value read through one of them says nothing about the cell behind another.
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
                    ' A DataColumn is not a lookup key by itself. Rows.Find searches only the
                    ' table's PrimaryKey columns and throws MissingPrimaryKeyException when none
                    ' is set, so finding rows by an ISINCodeColumn value needs Select or a loop
                    ' unless that column is the key.
                    Return Me.columnISINCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qAssetClassColumn() As Global.System.Data.DataColumn
                Get
                    ' Copy, unlike Clone, also copies the rows, but the copy still has its own
                    ' column objects. Rows of the copy need the copy's qAssetClassColumn, not this
                    ' one.
                    Return Me.columnqAssetClass
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ComplianceAssetClassColumn() As Global.System.Data.DataColumn
                Get
                    ' qAssetClassColumn and ComplianceAssetClassColumn are separate fields. Rows
                    ' grouped or filtered by one are not grouped or filtered by the other.
                    Return Me.columnComplianceAssetClass
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockNameColumn() As Global.System.Data.DataColumn
                Get
                    ' When StockNameColumn.MaxLength is set, writing a longer string through the
                    ' column throws ArgumentException. The default of -1 puts no limit on length.
                    Return Me.columnStockName
                End Get
            End Property
            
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
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property IssuedSizeColumn() As Global.System.Data.DataColumn
                Get
                    ' When IssuedSizeColumn.ReadOnly is True, assigning to the cell of a row
                    ' already in the table throws ReadOnlyException. A new row can still receive a
                    ' value before it is added.
                    Return Me.columnIssuedSize
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qIssuerCodeColumn() As Global.System.Data.DataColumn
                Get
                    ' Text comparisons in Select filters follow the table's CaseSensitive setting,
                    ' which is False unless set. A filter on qIssuerCodeColumn.ColumnName
                    ' therefore matches values that differ only in letter case.
                    Return Me.columnqIssuerCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qKLSESectorColumn() As Global.System.Data.DataColumn
                Get
                    ' ImportRow copies a row's values into this table by matching column names,
                    ' not column objects. If the source table has no column named as
                    ' qKLSESectorColumn, this cell gets its default value.
                    Return Me.columnqKLSESector
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qIntSector1Column() As Global.System.Data.DataColumn
                Get
                    ' This returns columnqIntSector1, not columnqIntSector. Keep the suffix when
                    ' adding callers, because the two accessors differ only by it.
                    Return Me.columnqIntSector1
                End Get
            End Property
            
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
                    ' DefaultView.ToTable(True, StockCurrencyColumn.ColumnName) returns a new
                    ' table with one row per distinct value in this column. The result is a plain
                    ' DataTable with its own columns, so its rows cannot be indexed with
                    ' StockCurrencyColumn.
                    Return Me.columnStockCurrency
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCountryIDColumn() As Global.System.Data.DataColumn
                Get
                    ' Setting qCountryIDColumn.Unique to True adds a UniqueConstraint to the
                    ' table. It throws at once if two rows already share a value, and it rejects
                    ' later writes that would create a duplicate.
                    Return Me.columnqCountryID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property InactiveColumn() As Global.System.Data.DataColumn
                Get
                    ' If InactiveColumn holds Boolean values, a filter such as ColumnName & " =
                    ' False" does not match rows whose cell is DBNull, because comparisons with
                    ' null are never true in filter expressions. Add an IS NULL term to include
                    ' those rows.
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
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LowCostMVColumn() As Global.System.Data.DataColumn
                Get
                    ' Aggregates in Compute skip DBNull cells, so Avg over LowCostMVColumn divides
                    ' by the number of non-null cells. For example, values 10, DBNull and 20 give
                    ' 15, not 10.
                    Return Me.columnLowCostMV
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ListedFlagColumn() As Global.System.Data.DataColumn
                Get
                    ' row.HasVersion(DataRowVersion.Original) tells whether reading
                    ' ListedFlagColumn in its Original version will succeed. It is False for rows
                    ' added since the last accepted state.
                    Return Me.columnListedFlag
                End Get
            End Property
            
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
                    ' This returns columnKeyInDate1, which is separate from columnKeyInDate behind
                    ' KeyInDateColumn.
                    Return Me.columnKeyInDate1
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInBy1Column() As Global.System.Data.DataColumn
                Get
                    ' This returns columnKeyInBy1, which is separate from columnKeyInBy behind
                    ' KeyInByColumn.
                    Return Me.columnKeyInBy1
                End Get
            End Property
            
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
                    ' Count in a Compute expression also counts only non-null cells. RebateFeeRate
                    ' values 0.5, DBNull and 0.5 give Count 2, while the table's Count property
                    ' reports 3 rows.
                    Return Me.columnRebateFeeRate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property IDSourceColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnIDSource
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qEqtLink1Column() As Global.System.Data.DataColumn
                Get
                    ' This returns columnqEqtLink1, which is separate from columnqEqtLink behind
                    ' qEqtLinkColumn.
                    Return Me.columnqEqtLink1
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PaidUpCapitalColumn() As Global.System.Data.DataColumn
                Get
                    ' GetChanges(DataRowState.Modified) returns a copy holding only the rows where
                    ' any cell, this one or another, changed since the last AcceptChanges. It
                    ' returns Nothing when no row did.
                    Return Me.columnPaidUpCapital
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnitTrustColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUnitTrust
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStockTypeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqStockType
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Board1Column() As Global.System.Data.DataColumn
                Get
                    ' This returns columnBoard1, which is separate from columnBoard behind
                    ' BoardColumn.
                    Return Me.columnBoard1
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranCallColumn() As Global.System.Data.DataColumn
                Get
                    ' A loop that writes TranCallColumn on many rows checks constraints and
                    ' updates indexes for each write. BeginLoadData suspends that until
                    ' EndLoadData, which then re-checks constraints and throws ConstraintException
                    ' if any fail.
                    Return Me.columnTranCall
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExchangeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnExchange
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OtherCode1Column() As Global.System.Data.DataColumn
                Get
                    ' OtherCode1Column and OtherCode2Column return separate fields. Swapping one
                    ' for the other reads the neighbouring cell without any error.
                    Return Me.columnOtherCode1
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OtherCode2Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnOtherCode2
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ForeignStockColumn() As Global.System.Data.DataColumn
                Get
                    ' All accessors share the table's Rows collection. Deleting a row marks its
                    ' cell for ForeignStockColumn and every other column at once, and after
                    ' AcceptChanges the table's Count drops by one.
                    Return Me.columnForeignStock
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExercisePriceColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnExercisePrice
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExerciseDateColumn() As Global.System.Data.DataColumn
                Get
                    ' If ExerciseDateColumn holds DateTime values, its DateTimeMode,
                    ' UnspecifiedLocal unless changed, decides how those values are written when
                    ' the table is serialized across time zones.
                    Return Me.columnExerciseDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ParValColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnParVal
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MaturityDate1Column() As Global.System.Data.DataColumn
                Get
                    ' The 1 belongs to the accessor name. Filter or sort text built for this
                    ' column should come from MaturityDate1Column.ColumnName, not from a name
                    ' typed by hand.
                    Return Me.columnMaturityDate1
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EqtCustAddDescColumn() As Global.System.Data.DataColumn
                Get
                    ' Removing a column from table.Columns does not by itself change this field,
                    ' which still holds the detached DataColumn. Indexing a row with it after that
                    ' throws ArgumentException, because the column no longer belongs to the table.
                    Return Me.columnEqtCustAddDesc
                End Get
            End Property
            
            ''' <summary>
            ''' Browsable(false) keeps Count out of property grids, so it is not offered next to the
            ''' column accessors at design time.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Count equals Rows.Count and is 0 for an empty table. Rows marked Deleted but
                    ' not yet accepted still count, so Count can exceed the number of live rows
                    ' until AcceptChanges runs.
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' As the Default property, Item lets callers write table(i) to get a typed row. The
            ''' valid range is 0 to Count - 1; for example, a table with 3 rows accepts 0, 1 and 2.
            ''' Any other index makes Rows(index) throw IndexOutOfRangeException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Default Public ReadOnly Property Item(ByVal index As Integer) As pvLorvoVexPositionMstHstGetEqtHoldingSelectRow
                Get
                    ' Under Option Strict On, the explicit CType is required because Rows(index)
                    ' returns a plain DataRow. If the row at that index is not a
                    ' pvLorvoVexPositionMstHstGetEqtHoldingSelectRow, the cast throws
                    ' InvalidCastException. A row in Deleted state is still returned, and reading
                    ' its current field values throws DeletedRowInaccessibleException, so check
                    ' RowState first.
                    Return CType(Me.Rows(index),pvLorvoVexPositionMstHstGetEqtHoldingSelectRow)
                End Get
            End Property
            
            
            
            
        End Class
        
    End Class
    
End Namespace
