Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_MelbeVel
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        Partial Public Class pvLorvoVexPositionMstHstGetEqtHoldingSelectDataTable
            Inherits Global.System.Data.TypedTableBase(Of pvLorvoVexPositionMstHstGetEqtHoldingSelectRow)
            
            ''' <summary>
            ''' Each Column property returns the DataColumn object the table holds for that field,
            ''' not a value from any row. Indexing a row with it, as in
            ''' row(table.AmortAccreationColumn), skips the lookup by name and keeps working if the
            ''' column's ColumnName is changed. DebuggerNonUserCode makes the debugger step over
            ''' these getters when Just My Code is on. GeneratedCode marks the members as produced
            ''' by the TypedDataSetGenerator tool, so analysis tools can tell them apart from
            ''' hand-written code.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AmortAccreationColumn() As Global.System.Data.DataColumn
                Get
                    ' The getter only reads the backing field and does no other work. It therefore
                    ' returns the same DataColumn object on every call while the field is
                    ' unchanged, and testing e.Column Is table.AmortAccreationColumn in a
                    ' ColumnChanged handler reliably picks out this field.
                    Return Me.columnAmortAccreation
                End Get
            End Property
            
            ''' <summary>
            ''' This column object belongs to this one table. Passing it to the indexer of a row
            ''' from another DataTable raises ArgumentException, even if that table has a column
            ''' with the same name, so rows of a copied or merged table must be read through that
            ''' table's own column objects.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DRAmortAccreColumn() As Global.System.Data.DataColumn
                Get
                    ' DRAmortAccreColumn, CRAmortAccreColumn and AmortAccreationColumn each return
                    ' a separate DataColumn. All three accessors have the same return type, so
                    ' picking the wrong one compiles and silently reads or writes the wrong field.
                    Return Me.columnDRAmortAccre
                End Get
            End Property
            
            ''' <summary>
            ''' Writing row(CRAmortAccreColumn) = value raises the table's ColumnChanging event
            ''' before the store and ColumnChanged after it, and e.Column is set to this object in
            ''' both. An exception thrown from a ColumnChanging handler stops the store, and the row
            ''' keeps its old value.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRAmortAccreColumn() As Global.System.Data.DataColumn
                Get
                    ' A read through the column returns Object, and a database null comes back as
                    ' DBNull.Value, not Nothing. Under Option Strict Off, assigning that straight
                    ' to a numeric variable compiles but fails at run time with
                    ' InvalidCastException, so check row.IsNull(CRAmortAccreColumn) first.
                    Return Me.columnCRAmortAccre
                End Get
            End Property
            
            ''' <summary>
            ''' ReadOnly stops callers from replacing the column object, but not from changing the
            ''' object it returns. Setting its Caption, AllowDBNull or DefaultValue changes the
            ''' table for every other caller, because all of them share this one object.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DiminutionColumn() As Global.System.Data.DataColumn
                Get
                    ' row(DiminutionColumn, DataRowVersion.Original) reads the value as it was at
                    ' the last AcceptChanges, while the plain indexer reads the current value. An
                    ' Added row has no Original version, and asking for one raises
                    ' VersionNotFoundException.
                    Return Me.columnDiminution
                End Get
            End Property
            
            ''' <summary>
            ''' If this column's AllowDBNull is False, storing DBNull.Value through it into a row
            ''' that is in the table raises NoNullAllowedException, and the old value stays.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DRDiminutionColumn() As Global.System.Data.DataColumn
                Get
                    ' DRDiminutionColumn, CRDiminutionColumn and DiminutionColumn are three
                    ' separate columns. The compiler cannot tell them apart, so a swapped accessor
                    ' goes unnoticed until the values look wrong.
                    Return Me.columnDRDiminution
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRDiminutionColumn() As Global.System.Data.DataColumn
                Get
                    ' Writing through this column to an Unchanged row moves the row to Modified.
                    ' GetChanges and a data adapter's Update then treat the row as changed.
                    Return Me.columnCRDiminution
                End Get
            End Property
            
            ''' <summary>
            ''' If this column holds strings and its MaxLength is set, storing a longer string
            ''' raises ArgumentException. The default MaxLength of -1 means there is no limit.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qBankAccNoColumn() As Global.System.Data.DataColumn
                Get
                    ' Select, Compute and DataView.RowFilter name columns by ColumnName, not by
                    ' object. Building the expression from qBankAccNoColumn.ColumnName keeps it
                    ' matched to the column if the column is renamed.
                    Return Me.columnqBankAccNo
                End Get
            End Property
            
            ''' <summary>
            ''' Ordinal gives the column's zero-based position in Columns, and
            ''' row(qIntSectorColumn.Ordinal) reaches the same field. The ordinal shifts when an
            ''' earlier column is removed, but the object keeps pointing to the same field.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qIntSectorColumn() As Global.System.Data.DataColumn
                Get
                    ' qIntSectorColumn and qIntSector1Column return different DataColumn objects.
                    ' Code that means one and names the other compiles and runs against the other
                    ' field.
                    Return Me.columnqIntSector
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qRankColumn() As Global.System.Data.DataColumn
                Get
                    ' A DataView whose Sort names this column orders rows by the column's
                    ' DataType. A String column puts "10" before "9" because it compares text,
                    ' while a numeric column puts 9 before 10.
                    Return Me.columnqRank
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BoardColumn() As Global.System.Data.DataColumn
                Get
                    ' BoardColumn and Board1Column are separate columns. The numeric suffix is the
                    ' only thing that tells their accessors apart.
                    Return Me.columnBoard
                End Get
            End Property
            
            ''' <summary>
            ''' Field(Of T) and SetField from DataSetExtensions also take this column. row.Field(Of
            ''' T)(CloseCycleColumn) with a nullable value type T returns Nothing for DBNull.Value,
            ''' while a non-nullable T raises InvalidCastException on such a row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CloseCycleColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCloseCycle
                End Get
            End Property
            
            ''' <summary>
            ''' Values written through this column between BeginEdit and EndEdit are held as the
            ''' Proposed version. CancelEdit discards them, and EndEdit makes them the Current
            ''' version.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LCDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnLCD
                End Get
            End Property
            
            ''' <summary>
            ''' If Unique is set on this column, giving a second row a value already held by another
            ''' row raises ConstraintException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NCDColumn() As Global.System.Data.DataColumn
                Get
                    ' While EnforceConstraints on the data set is False, rows may break the Unique
                    ' and AllowDBNull rules of this column. Setting it back to True checks all
                    ' rows again and raises ConstraintException if any row still breaks a rule.
                    Return Me.columnNCD
                End Get
            End Property
            
            ''' <summary>
            ''' Compute takes its aggregate and filter as text, so an expression over this field is
            ''' built from BndCalc_cColumn.ColumnName. A name holding characters the expression
            ''' parser cannot read must be wrapped in square brackets.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BndCalc_cColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBndCalc_c
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExFaceValueColumn() As Global.System.Data.DataColumn
                Get
                    ' ExFaceValueColumn is its own column. It is not derived here from any other
                    ' column of the table.
                    Return Me.columnExFaceValue
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExPreAcqColumn() As Global.System.Data.DataColumn
                Get
                    ' ExPreAcqColumn, ExPreAcqSCColumn and PreAcqSCColumn return three separate
                    ' DataColumn objects. Their names differ only by prefix or suffix, so each
                    ' accessor must be checked against the field it is meant to reach.
                    Return Me.columnExPreAcq
                End Get
            End Property
            
            ''' <summary>
            ''' Columns.Remove(ExPreAcqSCColumn) would detach the column object while this field
            ''' still holds it. Indexing a row with the detached object then raises
            ''' ArgumentException, because the column no longer belongs to the table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExPreAcqSCColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnExPreAcqSC
                End Get
            End Property
            
            ''' <summary>
            ''' DataColumn.Table on the returned object points back to this table, so code that
            ''' holds only the column can still reach the table and, through Table.DataSet, the data
            ''' set.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PreAcqSCColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPreAcqSC
                End Get
            End Property
            
            ''' <summary>
            ''' DefaultValue on this column is copied into each row that NewRow creates. A row added
            ''' without setting this field keeps that default, which is DBNull.Value unless
            ''' DefaultValue has been changed.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TestValueColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTestValue
                End Get
            End Property
            
            ''' <summary>
            ''' Rows.Find searches only by the table's PrimaryKey. Whether this column takes part in
            ''' that key depends on the PrimaryKey array, not on this getter, and without it a
            ''' lookup by this field needs Select or a loop.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property vaHedgeTagKeyColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnvaHedgeTagKey
                End Get
            End Property
            
            ''' <summary>
            ''' A stored value is converted to the column's DataType. A value that cannot be
            ''' converted, such as the text "abc" in a numeric column, raises ArgumentException, and
            ''' the old value stays in the row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property iMultiEvtFlagColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columniMultiEvtFlag
                End Get
            End Property
            
            ''' <summary>
            ''' Values read through the column are boxed. Object.Equals treats two boxed numbers as
            ''' unequal when their types differ, so a Decimal 1 does not Equals an Integer 1,
            ''' whereas the = operator under Option Strict Off converts both sides before comparing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property fPriceMultipleColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnfPriceMultiple
                End Get
            End Property
            
            ''' <summary>
            ''' row.HasVersion(DataRowVersion.Original) tells whether the original value of
            ''' fRefPriceColumn can be read. It is False for Added rows, so the check avoids a
            ''' VersionNotFoundException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property fRefPriceColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnfRefPrice
                End Get
            End Property
            
            ''' <summary>
            ''' A Deleted row still appears in Rows until AcceptChanges runs. Its value in this
            ''' column can still be read with DataRowVersion.Original, which gives the value the row
            ''' held before it was deleted.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property iDeltaColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columniDelta
                End Get
            End Property
            
            ''' <summary>
            ''' view.ToTable(True, ValFlagColumn.ColumnName) builds a new table with one row for
            ''' each distinct value of this field in the view. That table has column objects of its
            ''' own.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValFlagColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnValFlag
                End Get
            End Property
            
            ''' <summary>
            ''' Select with a sort string such as DurationColumn.ColumnName &amp; " DESC" returns a
            ''' plain DataRow array. Each element must be cast with CType to the typed row class
            ''' before its typed members can be used.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DurationColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDuration
                End Get
            End Property
            
            ''' <summary>
            ''' The DataType of this column cannot be changed once any row stores data in it, and
            ''' trying raises ArgumentException. A type change has to come before the table is
            ''' filled.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MaturityProfitColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMaturityProfit
                End Get
            End Property
            
            ''' <summary>
            ''' In a RowFilter or Select expression on a text column, a literal must be in single
            ''' quotes, and a single quote inside the value must be doubled.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qInvTypeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqInvType
                End Get
            End Property
            
            ''' <summary>
            ''' A DataTable can be read from many threads at once, but a write through this column
            ''' must be synchronized against all other reads and writes on the table.
            ''' </summary>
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
                    ' KeyInDateColumn and KeyInDate1Column are separate columns, as are
                    ' KeyInByColumn and KeyInBy1Column. Each pair must be used consistently when
                    ' values are read or set.
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            ''' <summary>
            ''' AcceptChanges copies each Current value into Original and sets Modified rows back to
            ''' Unchanged. After it runs, GetChanges no longer reports edits made through this
            ''' column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            ''' <summary>
            ''' The accessor for this column carries a numeric suffix, and the suffix is part of its
            ''' name. Use it as it stands when indexing rows.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStockCode1Column() As Global.System.Data.DataColumn
                Get
                    ' RejectChanges undoes the edits made since the last AcceptChanges. A Modified
                    ' row gets its Original value back in this column, and an Added row is removed
                    ' from the table.
                    Return Me.columnqStockCode1
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qEqtLinkColumn() As Global.System.Data.DataColumn
                Get
                    ' qEqtLinkColumn, qBndLinkColumn, qCshLinkColumn and qDerLinkColumn are four
                    ' independent columns. qEqtLink1Column further down is a fifth, separate from
                    ' qEqtLinkColumn.
                    Return Me.columnqEqtLink
                End Get
            End Property
            
            ''' <summary>
            ''' If a DataRelation uses this column as a parent or child key, changing its value may
            ''' cascade to child rows or raise InvalidConstraintException. Which one happens depends
            ''' on the UpdateRule of the ForeignKeyConstraint, not on this getter.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qBndLinkColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqBndLink
                End Get
            End Property
            
            ''' <summary>
            ''' Merge matches rows by primary key and matches columns by ColumnName. If this column
            ''' is named differently on one side, it finds no partner, and with
            ''' MissingSchemaAction.Add a new column is added instead.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCshLinkColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqCshLink
                End Get
            End Property
            
            ''' <summary>
            ''' row.ItemArray reads and writes all fields as an Object array in Ordinal order. This
            ''' column's value sits at index qDerLinkColumn.Ordinal, so an array built for ItemArray
            ''' or LoadDataRow must put it there.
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
            ''' No two columns of the table can share a ColumnName. Setting this column's ColumnName
            ''' to a name another column already uses raises DuplicateNameException.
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
            ''' String comparisons on this field in Select, RowFilter and Sort follow the table's
            ''' CaseSensitive and Locale settings. CaseSensitive is False by default, so "abc" and
            ''' "ABC" match.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockNameColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnStockName
                End Get
            End Property
            
            ''' <summary>
            ''' Setting ReadOnly to True on the returned column makes a later write to it on a row
            ''' in the table raise ReadOnlyException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDescription
                End Get
            End Property
            
            ''' <summary>
            ''' The accessor for this column carries a numeric suffix, and the suffix is part of its
            ''' name. Use it as it stands when indexing rows.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qProductType1Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqProductType1
                End Get
            End Property
            
            ''' <summary>
            ''' Sum and Avg in Compute skip DBNull values in this field. For the values 10, DBNull
            ''' and 20, Avg gives 15 because it divides 30 by the two non-null values.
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
                    ' qIntSector1Column is a separate column from qIntSectorColumn. Keep the two
                    ' accessors distinct wherever rows are read or filled.
                    Return Me.columnqIntSector1
                End Get
            End Property
            
            ''' <summary>
            ''' DataView.FindRows needs the view's Sort to name the column it searches. With Sort
            ''' set to qAssetAccTypeColumn.ColumnName, view.FindRows(value) returns every row view
            ''' whose field equals value.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qAssetAccTypeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqAssetAccType
                End Get
            End Property
            
            ''' <summary>
            ''' A DataView with a RowFilter on this field stays live: a row joins or leaves the view
            ''' as soon as its value changes. The array that Select returns is a snapshot and does
            ''' not change.
            ''' </summary>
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
            ''' If this column's DataType is Boolean, an unset field holds DBNull.Value, not False.
            ''' Under Option Strict Off, a test such as If row(InactiveColumn) Then then fails at
            ''' run time on that row.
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
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LowCostMVColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnLowCostMV
                End Get
            End Property
            
            ''' <summary>
            ''' A row made with NewRow stays Detached until Rows.Add. Values can be written through
            ''' this column before that, and rules such as AllowDBNull and Unique are checked when
            ''' the row is added.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ListedFlagColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnListedFlag
                End Get
            End Property
            
            ''' <summary>
            ''' For a Boolean column, a RowFilter built from IslamicFlagColumn.ColumnName &amp; " =
            ''' True" selects the rows set to True. A row holding DBNull matches neither True nor
            ''' False.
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
                    ' KeyInDate1Column is separate from KeyInDateColumn. A value stored here does
                    ' not appear under the unsuffixed column.
                    Return Me.columnKeyInDate1
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInBy1Column() As Global.System.Data.DataColumn
                Get
                    ' KeyInBy1Column is separate from KeyInByColumn. The compiler accepts either
                    ' accessor in place of the other.
                    Return Me.columnKeyInBy1
                End Get
            End Property
            
            ''' <summary>
            ''' Clear removes every row without marking any of them Deleted. Afterwards GetChanges
            ''' reports no change in this column for the rows that were removed.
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
                    ' qEqtLink1Column is separate from qEqtLinkColumn. The suffix is the only
                    ' thing in the name that keeps the two apart.
                    Return Me.columnqEqtLink1
                End Get
            End Property
            
            ''' <summary>
            ''' WriteXml writes this field as an element named by ColumnName unless ColumnMapping is
            ''' changed. MappingType.Attribute writes it as an attribute, and MappingType.Hidden
            ''' leaves it out.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PaidUpCapitalColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPaidUpCapital
                End Get
            End Property
            
            ''' <summary>
            ''' A computed column can refer to this one by ColumnName in its Expression. A change to
            ''' this field then changes the computed value on the same row at once.
            ''' </summary>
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
                    ' Board1Column is separate from BoardColumn. Writing through one leaves the
                    ' value held by the other as it was.
                    Return Me.columnBoard1
                End Get
            End Property
            
            ''' <summary>
            ''' SetColumnError and GetColumnError take this column object. An error set on this
            ''' field makes row.HasErrors True and lists the row in the table's GetErrors until
            ''' ClearErrors runs.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranCallColumn() As Global.System.Data.DataColumn
                Get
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
                    ' OtherCode1Column and OtherCode2Column are two separate columns. The trailing
                    ' digit alone decides which field is read.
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
            
            ''' <summary>
            ''' row(ForeignStockColumn) and row(ForeignStockColumn.ColumnName) reach the same
            ''' storage, so a value written through one is seen through the other. The object form
            ''' skips the lookup by name.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ForeignStockColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnForeignStock
                End Get
            End Property
            
            ''' <summary>
            ''' ExercisePriceColumn and ExerciseDateColumn are separate columns. Each getter only
            ''' hands back the column object and checks no value in any row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExercisePriceColumn() As Global.System.Data.DataColumn
                Get
                    ' With DataRowVersion.Proposed, the indexer reads a value set after BeginEdit
                    ' and before EndEdit. Outside an edit there is no Proposed version, and asking
                    ' for it raises VersionNotFoundException.
                    Return Me.columnExercisePrice
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExerciseDateColumn() As Global.System.Data.DataColumn
                Get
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
            
            ''' <summary>
            ''' The accessor for this column carries a numeric suffix, and the suffix is part of its
            ''' name. Use it as it stands when indexing rows.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MaturityDate1Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMaturityDate1
                End Get
            End Property
            
            ''' <summary>
            ''' TypedTableBase makes the table enumerable as typed rows. For Each r In table, or a
            ''' LINQ query over it, can read r(EqtCustAddDescColumn) without a cast, and Deleted
            ''' rows appear in that enumeration too.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EqtCustAddDescColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnEqtCustAddDesc
                End Get
            End Property
            
            ''' <summary>
            ''' Browsable(false) hides Count from designer property grids, but code can still call
            ''' it. Count and the indexer below support a plain For loop from 0 to Count - 1.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Rows.Count still includes rows whose RowState is Deleted until AcceptChanges
                    ' or RejectChanges runs. It can therefore be larger than the number of rows a
                    ' caller would treat as live. A row made with NewRow but never added is
                    ' Detached and is not counted.
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Default makes this the indexer, so table(i) and table.Item(i) are the same call. It
            ''' returns the typed row, so callers reach its typed properties without a cast of their
            ''' own.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pvLorvoVexPositionMstHstGetEqtHoldingSelectRow
                Get
                    ' The index is a zero-based position in Rows and must lie in 0 to Count - 1.
                    ' Outside that range the DataRowCollection indexer throws
                    ' IndexOutOfRangeException. For example, with three rows table(2) is the last
                    ' row and table(3) throws. A position is not a key: when a row before it is
                    ' removed, every later row moves down by one. The CType cast assumes every row
                    ' in Rows is a pvLorvoVexPositionMstHstGetEqtHoldingSelectRow, and any other row
                    ' type would raise InvalidCastException here. A row marked Deleted is still
                    ' returned, and reading its current values raises
                    ' DeletedRowInaccessibleException.
                    Return CType(Me.Rows(index),pvLorvoVexPositionMstHstGetEqtHoldingSelectRow)
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
