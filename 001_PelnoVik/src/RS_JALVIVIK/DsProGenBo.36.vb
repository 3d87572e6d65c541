Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization


Namespace RS_JALVIVIK
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class pvLorvoVexPositionMstHstGetEqtHoldingSelectDataTable
            Inherits TypedTableBase(Of pvLorvoVexPositionMstHstGetEqtHoldingSelectRow)
            
            ''' <summary>
            ''' Typed table for the equity holdings history query. Each XxxColumn property returns
            ''' the DataColumn object, not a cell value. Use it with row(column),
            ''' row.IsNull(column), DataView sort strings or Table.Select filters so that lookups
            ''' don't depend on hard-coded column name strings. The class is Partial, so put added
            ''' members in a separate partial file. The dataset designer overwrites this file when
            ''' it regenerates the table from its schema. DebuggerNonUserCode makes the debugger
            ''' step over these getters when Just My Code is on.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AmortAccreationColumn() As DataColumn
                Get
                    ' Returns the backing field as it is. The getter doesn't check that the field
                    ' is set or that it still belongs to this table's Columns collection.
                    Return Me.columnAmortAccreation
                End Get
            End Property
            
            ''' <summary>
            ''' Compare column objects with Is to tell which cell changed without matching name
            ''' strings, as in e.Column Is DRAmortAccreColumn inside a ColumnChanged handler.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DRAmortAccreColumn() As DataColumn
                Get
                    ' The DR column is its own field, separate from AmortAccreation and
                    ' CRAmortAccre. Nothing in this table keeps the three values in step. Changing
                    ' one leaves the other two as they were.
                    Return Me.columnDRAmortAccre
                End Get
            End Property
            
            ''' <summary>
            ''' Writing a cell through row(CRAmortAccreColumn) = value raises the table's
            ''' ColumnChanging and ColumnChanged events. Handlers attached to the table run for this
            ''' column as for any other.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRAmortAccreColumn() As DataColumn
                Get
                    ' The CR column is its own field, separate from AmortAccreation and
                    ' DRAmortAccre. Any relationship between the three values has to be kept by
                    ' the code that fills the rows.
                    Return Me.columnCRAmortAccre
                End Get
            End Property
            
            ''' <summary>
            ''' DiminutionColumn.Ordinal gives the column's position in Columns. That position can
            ''' shift if columns are added or removed, but code that goes through this property
            ''' keeps reaching the field's object.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DiminutionColumn() As DataColumn
                Get
                    ' Reading row(DiminutionColumn) returns DBNull.Value for an empty cell, and
                    ' CType of that to a number throws InvalidCastException. Check
                    ' row.IsNull(DiminutionColumn) first, or use row.Field(Of T) with a nullable
                    ' T.
                    Return Me.columnDiminution
                End Get
            End Property
            
            ''' <summary>
            ''' In a ColumnChanging handler, e.ProposedValue holds the value about to be written to
            ''' DRDiminution. The handler can replace it, or throw to stop the write.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DRDiminutionColumn() As DataColumn
                Get
                    ' DRDiminution is independent of Diminution and CRDiminution. No column here
                    ' is computed from the others, so writing one never recalculates the rest.
                    Return Me.columnDRDiminution
                End Get
            End Property
            
            ''' <summary>
            ''' row(CRDiminutionColumn, DataRowVersion.Original) returns the value as it stood at
            ''' the last AcceptChanges. A row still in the Added state has no Original version, so
            ''' the call throws VersionNotFoundException.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRDiminutionColumn() As DataColumn
                Get
                    ' CRDiminution is independent of Diminution and DRDiminution. Treat the three
                    ' as separate stored values.
                    Return Me.columnCRDiminution
                End Get
            End Property
            
            ''' <summary>
            ''' Table.Select needs the column's name, not the object. For example,
            ''' table.Select(qBankAccNoColumn.ColumnName &amp; " IS NULL") returns the rows whose
            ''' qBankAccNo cell holds DBNull.Value.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qBankAccNoColumn() As DataColumn
                Get
                    ' Wrap the name in square brackets, as "[" & qBankAccNoColumn.ColumnName &
                    ' "]", so the filter or sort text still parses if the name holds a space or an
                    ' operator character.
                    Return Me.columnqBankAccNo
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qIntSectorColumn() As DataColumn
                Get
                    ' DataView.Sort takes text such as qIntSectorColumn.ColumnName & " ASC". In an
                    ' ascending sort, rows whose cell is DBNull come first.
                    Return Me.columnqIntSector
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qRankColumn() As DataColumn
                Get
                    ' If qRank's DataType is String, sorting on it compares characters, so "10"
                    ' comes before "9". A numeric order needs a column whose DataType is numeric.
                    Return Me.columnqRank
                End Get
            End Property
            
            ''' <summary>
            ''' DataView.Find on a view sorted by BoardColumn.ColumnName returns the index of a
            ''' matching row, or -1 when none matches. Find throws when the view's Sort is empty.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BoardColumn() As DataColumn
                Get
                    ' Board and Board1 are two different columns with their own backing fields.
                    ' Reading or writing one never affects the other.
                    Return Me.columnBoard
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CloseCycleColumn() As DataColumn
                Get
                    ' A value whose type differs from CloseCycle's DataType is converted on
                    ' assignment. If it can't convert, for example text into a numeric column, the
                    ' assignment throws ArgumentException and the cell keeps its old value.
                    Return Me.columnCloseCycle
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LCDColumn() As DataColumn
                Get
                    ' If LCDColumn.AllowDBNull is False, writing DBNull.Value to the cell throws
                    ' NoNullAllowedException.
                    Return Me.columnLCD
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NCDColumn() As DataColumn
                Get
                    ' If NCDColumn.ReadOnly is True, writing to this column in a row already in
                    ' the table throws ReadOnlyException.
                    Return Me.columnNCD
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BndCalc_cColumn() As DataColumn
                Get
                    ' Changing BndCalc_cColumn.DataType after the table holds rows throws
                    ' ArgumentException. Any type change has to happen before the table is filled.
                    Return Me.columnBndCalc_c
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExFaceValueColumn() As DataColumn
                Get
                    ' For a String column with MaxLength set, storing a longer string throws
                    ' ArgumentException. MaxLength is -1 when no limit applies.
                    Return Me.columnExFaceValue
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExPreAcqColumn() As DataColumn
                Get
                    ' ExPreAcq, ExPreAcqSC and PreAcqSC each return a different field. A formula
                    ' that combines them has to read all three cells itself.
                    Return Me.columnExPreAcq
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExPreAcqSCColumn() As DataColumn
                Get
                    ' row.IsNull(ExPreAcqSCColumn) is True only for DBNull.Value. A zero or an
                    ' empty string is a value, so IsNull returns False for it.
                    Return Me.columnExPreAcqSC
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PreAcqSCColumn() As DataColumn
                Get
                    ' row.Field(Of T)(PreAcqSCColumn) with a nullable T turns DBNull into Nothing.
                    ' With a non-nullable T such as Integer, it throws on an empty cell.
                    Return Me.columnPreAcqSC
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TestValueColumn() As DataColumn
                Get
                    ' row(TestValueColumn, DataRowVersion.Proposed) exists only while an edit
                    ' begun with BeginEdit is open. After EndEdit, the proposed value becomes the
                    ' Current value.
                    Return Me.columnTestValue
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property vaHedgeTagKeyColumn() As DataColumn
                Get
                    ' Adding a UniqueConstraint on vaHedgeTagKeyColumn makes a duplicate value
                    ' throw ConstraintException when the row is added or the cell is assigned.
                    Return Me.columnvaHedgeTagKey
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property iMultiEvtFlagColumn() As DataColumn
                Get
                    ' A Select filter on iMultiEvtFlag compares against the column's DataType: "=
                    ' True" for a Boolean column, "= 1" for a numeric one. A literal that can't be
                    ' compared with that type makes Select throw.
                    Return Me.columniMultiEvtFlag
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property fPriceMultipleColumn() As DataColumn
                Get
                    ' table.Compute("Sum(" & fPriceMultipleColumn.ColumnName & ")", filter)
                    ' returns an Object, which is DBNull.Value when no row matches. Test the
                    ' result before converting it.
                    Return Me.columnfPriceMultiple
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property fRefPriceColumn() As DataColumn
                Get
                    ' Rows made by NewRow get fRefPriceColumn.DefaultValue. That is DBNull.Value
                    ' unless it is set, so a new row starts with this cell empty.
                    Return Me.columnfRefPrice
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property iDeltaColumn() As DataColumn
                Get
                    ' RejectChanges on a row restores iDelta, like every column, to its value at
                    ' the last AcceptChanges. On an Added row it removes the row instead.
                    Return Me.columniDelta
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValFlagColumn() As DataColumn
                Get
                    ' row.HasVersion(DataRowVersion.Original) tells whether row(ValFlagColumn,
                    ' DataRowVersion.Original) can be read without throwing.
                    Return Me.columnValFlag
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DurationColumn() As DataColumn
                Get
                    ' In a filter such as "ISNULL(Duration, 0) > 5", a DBNull cell counts as 0.
                    ' Without ISNULL, a comparison with a null cell is not true, so that row is
                    ' left out.
                    Return Me.columnDuration
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MaturityProfitColumn() As DataColumn
                Get
                    ' row(MaturityProfitColumn) skips the name lookup that Columns("...") makes on
                    ' every call. A misspelled property fails at compile time, not at run time.
                    Return Me.columnMaturityProfit
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qInvTypeColumn() As DataColumn
                Get
                    ' A filter built as qInvTypeColumn.ColumnName & " IN ('A', 'B')" keeps rows
                    ' whose cell equals either listed value. Rows whose cell is DBNull don't match
                    ' it.
                    Return Me.columnqInvType
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BCCColumn() As DataColumn
                Get
                    ' In a LIKE filter on BCC, * or % may appear only at the start or end of the
                    ' pattern. A wildcard in the middle makes the filter throw.
                    Return Me.columnBCC
                End Get
            End Property
            
            ''' <summary>
            ''' Date literals in a filter on KeyInDate go between # signs, in month/day/year order.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As DataColumn
                Get
                    ' KeyInDate is separate from KeyInDate1. Each getter returns a different
                    ' field, so swapping the two property names silently reads the other column.
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            ''' <summary>
            ''' DataTable.Merge lines up incoming columns by ColumnName, not by this property. If
            ''' KeyInBy is renamed in only one of the two tables, its values land in two different
            ''' columns.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As DataColumn
                Get
                    ' KeyInBy is separate from KeyInBy1. The two are distinct DataColumn objects
                    ' even though the names share a stem.
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStockCode1Column() As DataColumn
                Get
                    ' DataView.ToTable(True, qStockCode1Column.ColumnName) returns a new table
                    ' with one row per distinct qStockCode1 value.
                    Return Me.columnqStockCode1
                End Get
            End Property
            
            ''' <summary>
            ''' A DataRelation on qEqtLinkColumn needs a parent column of the same DataType. A
            ''' mismatch throws when the relation is created.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qEqtLinkColumn() As DataColumn
                Get
                    ' qEqtLink and qEqtLink1 are separate columns. A filter or sort built on one
                    ' ignores the values held in the other.
                    Return Me.columnqEqtLink
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qBndLinkColumn() As DataColumn
                Get
                    ' qEqtLink, qBndLink, qCshLink and qDerLink are four separate fields. Nothing
                    ' in this table stops a row from holding values in several of them at once.
                    Return Me.columnqBndLink
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCshLinkColumn() As DataColumn
                Get
                    ' A filter built from qCshLinkColumn.ColumnName follows a rename of the
                    ' column. A hard-coded name string would not.
                    Return Me.columnqCshLink
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qDerLinkColumn() As DataColumn
                Get
                    ' GetChanges(DataRowState.Modified) returns copies of the modified rows. To
                    ' see whether qDerLink itself changed, compare its Current and Original
                    ' versions.
                    Return Me.columnqDerLink
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ISINCodeColumn() As DataColumn
                Get
                    ' Convert.ToString(row(ISINCodeColumn)) returns an empty string for
                    ' DBNull.Value, so blank and null cells look alike after conversion. Test
                    ' IsNull first when the difference matters.
                    Return Me.columnISINCode
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qAssetClassColumn() As DataColumn
                Get
                    ' Filter expressions can call TRIM and LEN, so LEN(TRIM(...)) = 0 on
                    ' qAssetClass picks cells that hold only spaces or an empty string.
                    Return Me.columnqAssetClass
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ComplianceAssetClassColumn() As DataColumn
                Get
                    ' ComplianceAssetClass and qAssetClass are separate fields. A filter on one
                    ' says nothing about the other, so code that needs both must test each column.
                    Return Me.columnComplianceAssetClass
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockNameColumn() As DataColumn
                Get
                    ' table.Select("", StockNameColumn.ColumnName & " ASC") returns an array
                    ' ordered by this column. The order of Rows, and so of Item, stays as it was.
                    Return Me.columnStockName
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DescriptionColumn() As DataColumn
                Get
                    ' A single quote inside a filter literal on Description must be doubled, or
                    ' the filter text fails to parse.
                    Return Me.columnDescription
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qProductType1Column() As DataColumn
                Get
                    ' Filters must use qProductType1Column.ColumnName, which need not match the
                    ' property name.
                    Return Me.columnqProductType1
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property IssuedSizeColumn() As DataColumn
                Get
                    ' Compute with Max or Min on IssuedSize compares by the column's DataType. For
                    ' a String column, that means text order.
                    Return Me.columnIssuedSize
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qIssuerCodeColumn() As DataColumn
                Get
                    ' To group rows by qIssuerCode, sort a DataView on
                    ' qIssuerCodeColumn.ColumnName and walk it, starting a new group whenever the
                    ' value differs from the previous row's.
                    Return Me.columnqIssuerCode
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qKLSESectorColumn() As DataColumn
                Get
                    ' A DataView RowFilter on qKLSESector narrows what bound controls show. Count
                    ' and Item on this table read the Rows collection, so the filter leaves them
                    ' unchanged.
                    Return Me.columnqKLSESector
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qIntSector1Column() As DataColumn
                Get
                    ' qIntSector1 has its own field and is not the qIntSector column. Code that
                    ' groups by sector must choose one of them explicitly.
                    Return Me.columnqIntSector1
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qAssetAccTypeColumn() As DataColumn
                Get
                    ' ColumnChanged fires after the value is stored, so a handler reading
                    ' row(qAssetAccTypeColumn) there already sees the new value. ColumnChanging
                    ' fires before the value is stored.
                    Return Me.columnqAssetAccType
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockCurrencyColumn() As DataColumn
                Get
                    ' Each Select call on StockCurrency returns a new array. Later changes to the
                    ' table don't update an array already returned.
                    Return Me.columnStockCurrency
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCountryIDColumn() As DataColumn
                Get
                    ' DataView.ToTable(True, qCountryIDColumn.ColumnName) copies the distinct
                    ' values into a new table, which doesn't follow later edits.
                    Return Me.columnqCountryID
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property InactiveColumn() As DataColumn
                Get
                    ' Between BeginLoadData and EndLoadData, constraint checks are suspended.
                    ' EndLoadData checks them again, so a bad value in Inactive or any other
                    ' column throws there.
                    Return Me.columnInactive
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockCycleColumn() As DataColumn
                Get
                    ' StockCycle and CloseCycle are separate fields. Compare them cell by cell,
                    ' because no column here is derived from the other.
                    Return Me.columnStockCycle
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LowCostMVColumn() As DataColumn
                Get
                    ' row.Field(Of T)(LowCostMVColumn, DataRowVersion.Original) reads the value
                    ' from before the edit and handles DBNull in the same call.
                    Return Me.columnLowCostMV
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ListedFlagColumn() As DataColumn
                Get
                    ' ListedFlag, IslamicFlag and RebatableFlag are independent fields. A row may
                    ' hold any mix of their values, including DBNull in one and a value in
                    ' another.
                    Return Me.columnListedFlag
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property IslamicFlagColumn() As DataColumn
                Get
                    ' In a filter that combines IslamicFlag with other flags through AND, a DBNull
                    ' operand makes its comparison false, so rows with an empty IslamicFlag are
                    ' left out.
                    Return Me.columnIslamicFlag
                End Get
            End Property
            
            ''' <summary>
            ''' Sorting on KeyInDate1 orders by date only if its DataType is DateTime. A String
            ''' column sorts the text character by character.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDate1Column() As DataColumn
                Get
                    ' KeyInDate1 is the second of two similarly named columns. It returns
                    ' columnKeyInDate1, not columnKeyInDate.
                    Return Me.columnKeyInDate1
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInBy1Column() As DataColumn
                Get
                    ' KeyInBy1 returns columnKeyInBy1. Renaming either KeyInBy column in the
                    ' schema changes which field each property exposes.
                    Return Me.columnKeyInBy1
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RebatableFlagColumn() As DataColumn
                Get
                    ' row(RebatableFlagColumn) can be read on a Detached row made by NewRow. It
                    ' returns the DefaultValue until the cell is set.
                    Return Me.columnRebatableFlag
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RebateFeeRateColumn() As DataColumn
                Get
                    ' If RebateFeeRate holds Double values, sums can carry binary rounding, while
                    ' Decimal keeps decimal digits exact. Check DataType before comparing values
                    ' with =.
                    Return Me.columnRebateFeeRate
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property IDSourceColumn() As DataColumn
                Get
                    ' A filter that names a column the table lacks throws EvaluateException.
                    ' Building the text from IDSourceColumn.ColumnName avoids that failure.
                    Return Me.columnIDSource
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qEqtLink1Column() As DataColumn
                Get
                    ' qEqtLink1 is a distinct column from qEqtLink. Both can hold different values
                    ' in the same row.
                    Return Me.columnqEqtLink1
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PaidUpCapitalColumn() As DataColumn
                Get
                    ' For three rows holding 100, 250 and 50, Compute("Sum(" &
                    ' PaidUpCapitalColumn.ColumnName & ")", "") returns 400, typed as Object.
                    Return Me.columnPaidUpCapital
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnitTrustColumn() As DataColumn
                Get
                    ' row(UnitTrustColumn) returns Object. Under Option Strict On, convert it with
                    ' CType or read it with Field(Of T) before using it as a typed value.
                    Return Me.columnUnitTrust
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStockTypeColumn() As DataColumn
                Get
                    ' When a filter on qStockType mixes AND and OR, add parentheses. AND binds
                    ' tighter than OR.
                    Return Me.columnqStockType
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Board1Column() As DataColumn
                Get
                    ' Board1 returns its own field, separate from Board. Check which one a report
                    ' expects before binding it.
                    Return Me.columnBoard1
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranCallColumn() As DataColumn
                Get
                    ' Writing DBNull.Value into row(TranCallColumn) clears the cell, and IsNull
                    ' then returns True. The change is recorded like any edit and RejectChanges
                    ' undoes it.
                    Return Me.columnTranCall
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExchangeColumn() As DataColumn
                Get
                    ' Columns(name) ignores case when only one column matches. ExchangeColumn
                    ' makes no name lookup at all.
                    Return Me.columnExchange
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OtherCode1Column() As DataColumn
                Get
                    ' OtherCode1 and OtherCode2 are unrelated columns here. This table imposes no
                    ' ordering or uniqueness between them.
                    Return Me.columnOtherCode1
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OtherCode2Column() As DataColumn
                Get
                    ' An empty string in OtherCode2 is a value, distinct from DBNull, so an IS
                    ' NULL filter doesn't match it.
                    Return Me.columnOtherCode2
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ForeignStockColumn() As DataColumn
                Get
                    ' Changing ForeignStock on an Unchanged row sets its RowState to Modified.
                    ' AcceptChanges copies Current into Original and returns the row to Unchanged.
                    Return Me.columnForeignStock
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExercisePriceColumn() As DataColumn
                Get
                    ' In VB, row(ExercisePriceColumn) = x on a DBNull cell throws
                    ' InvalidCastException, because = is not defined for DBNull. Test IsNull
                    ' before comparing.
                    Return Me.columnExercisePrice
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExerciseDateColumn() As DataColumn
                Get
                    ' If ExerciseDate's DataType is DateTime, DataColumn.DateTimeMode controls how
                    ' its values are serialized. The mode is UnspecifiedLocal unless set.
                    Return Me.columnExerciseDate
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ParValColumn() As DataColumn
                Get
                    ' Compute("Avg(" & ParValColumn.ColumnName & ")", filter) over three matching
                    ' rows holding 10, 20 and 30 returns 20.
                    Return Me.columnParVal
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MaturityDate1Column() As DataColumn
                Get
                    ' Filter expressions have no date arithmetic. To find MaturityDate1 values
                    ' within a span, compute both bounds in code and compare against two #
                    ' literals.
                    Return Me.columnMaturityDate1
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EqtCustAddDescColumn() As DataColumn
                Get
                    ' Columns.Count gives the number of columns. The Count property below counts
                    ' rows, so adding a column changes neither it nor Item.
                    Return Me.columnEqtCustAddDesc
                End Get
            End Property
            
            ''' <summary>
            ''' Browsable(false) hides Count from the designer's property grid, so binding tools
            ''' won't list it as a settable field.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Rows.Count includes rows whose RowState is Deleted until AcceptChanges
                    ' removes them. The number can therefore be larger than the rows a default
                    ' DataView shows. On an empty table it returns 0.
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Default makes table(i) shorthand for table.Item(i). Rows come back in the order held
            ''' by the Rows collection, not in any order set by a DataView sort.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pvLorvoVexPositionMstHstGetEqtHoldingSelectRow
                Get
                    ' The index must be between 0 and Count - 1. Outside that range the
                    ' DataRowCollection indexer throws IndexOutOfRangeException instead of
                    ' returning Nothing. CType throws InvalidCastException if the stored row isn't
                    ' a pvLorvoVexPositionMstHstGetEqtHoldingSelectRow. A row marked Deleted is still
                    ' returned, and reading its current values throws
                    ' DeletedRowInaccessibleException.
                    Return CType(Me.Rows(index),pvLorvoVexPositionMstHstGetEqtHoldingSelectRow)
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
