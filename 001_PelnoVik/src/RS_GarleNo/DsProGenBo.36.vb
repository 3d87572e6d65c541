Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace RS_GarleNo
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class pvLorvoVexPositionMstHstGetEqtHoldingSelectDataTable
            Inherits Global.System.Data.TypedTableBase(Of pvLorvoVexPositionMstHstGetEqtHoldingSelectRow)
            
            ''' <summary>
            ''' The DebuggerNonUserCode attribute makes the debugger step over this getter, so a
            ''' breakpoint placed here is hit only when stepping into non-user code is turned on.
            ''' The same two attributes sit on every member below, so this note applies to each of
            ''' them.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AmortAccreationColumn() As DataColumn
                Get
                    ' Each column accessor hands back the DataColumn object held in its field
                    ' instead of searching by name. Reading row(table.AmortAccreationColumn)
                    ' therefore skips the name search that row("AmortAccreation") runs on every
                    ' call. Code that reads many rows in a loop should fetch the column once and
                    ' reuse it.
                    Return Me.columnAmortAccreation
                End Get
            End Property
            
            ''' <summary>
            ''' A row that never had DRAmortAccre filled holds DBNull.Value, which is neither
            ''' Nothing nor zero. Converting it to a number with CType throws an
            ''' InvalidCastException, so sums across DRAmortAccre, CRAmortAccre and AmortAccreation
            ''' should test row.IsNull(column) on each one first.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DRAmortAccreColumn() As DataColumn
                Get
                    ' DRAmortAccre, CRAmortAccre and AmortAccreation are three separate columns
                    ' with no link between them here. Writing to one leaves the other two
                    ' unchanged. Any rule that ties their values together has to be kept by the
                    ' code that fills the row.
                    Return Me.columnDRAmortAccre
                End Get
            End Property
            
            ''' <summary>
            ''' The DataColumn returned belongs to this table object alone. Indexing a row of
            ''' another table with it throws an ArgumentException, even when that table was made
            ''' from this one by Copy or Clone, because the other table holds column objects of its
            ''' own with the same names.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRAmortAccreColumn() As DataColumn
                Get
                    ' The getter runs no check. It returns whatever the field holds at the moment
                    ' of the call, so a read made before the field is assigned hands the caller
                    ' Nothing instead of a column.
                    Return Me.columnCRAmortAccre
                End Get
            End Property
            
            ''' <summary>
            ''' String filters such as Select and DataView.RowFilter find columns by name. Filters
            ''' built from DiminutionColumn.ColumnName stay in step with a rename. A literal
            ''' "Diminution" in the filter text would stop matching and throw an EvaluateException
            ''' when the filter is applied.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DiminutionColumn() As DataColumn
                Get
                    ' The property has no setter, so the table's column cannot be swapped out
                    ' through it. The DataColumn it returns can still be renamed or have its
                    ' settings changed, though. Renaming breaks every lookup that uses the old
                    ' name string, while code holding this object keeps working. That split makes
                    ' such a change easy to miss in testing.
                    Return Me.columnDiminution
                End Get
            End Property
            
            ''' <summary>
            ''' Setting ReadOnly to True on the returned column applies to every row at once. After
            ''' that, any assignment to DRDiminution through a row throws a ReadOnlyException, so
            ''' code that fills this column has to run before such a change or undo it first.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DRDiminutionColumn() As DataColumn
                Get
                    ' DRDiminution, CRDiminution and Diminution are likewise independent columns.
                    ' Nothing in this table recomputes one when another changes.
                    Return Me.columnDRDiminution
                End Get
            End Property
            
            ''' <summary>
            ''' Each row keeps an original and a current value for this column.
            ''' row(CRDiminutionColumn, DataRowVersion.Original) gives the value as of the last
            ''' AcceptChanges. A row added since then has no original version, and the same call
            ''' throws a VersionNotFoundException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRDiminutionColumn() As DataColumn
                Get
                    Return Me.columnCRDiminution
                End Get
            End Property
            
            ''' <summary>
            ''' If this column's DataType is String and MaxLength is set, assigning a longer
            ''' qBankAccNo throws an ArgumentException. With MaxLength at -1, the setting for no
            ''' limit, a value of any length is stored.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qBankAccNoColumn() As DataColumn
                Get
                    Return Me.columnqBankAccNo
                End Get
            End Property
            
            ''' <summary>
            ''' The DataType of qIntSector can be changed through the returned column only while the
            ''' table holds no data for it. Once rows carry values, setting DataType throws an
            ''' ArgumentException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qIntSectorColumn() As DataColumn
                Get
                    Return Me.columnqIntSector
                End Get
            End Property
            
            ''' <summary>
            ''' A DataView sorted on qRank orders values by the column's DataType. If that type is
            ''' String, "10" sorts before "9" because the first characters are compared first, so
            ''' numeric order depends on a numeric DataType.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qRankColumn() As DataColumn
                Get
                    Return Me.columnqRank
                End Get
            End Property
            
            ''' <summary>
            ''' Setting Unique to True on the returned column adds a UniqueConstraint. After that, a
            ''' second row with the same Board value throws a ConstraintException when it is added
            ''' or written. If the owning DataSet has EnforceConstraints set to False, the check
            ''' waits until it is set back to True.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BoardColumn() As DataColumn
                Get
                    Return Me.columnBoard
                End Get
            End Property
            
            ''' <summary>
            ''' A DefaultValue set on the returned column applies only to rows created by NewRow
            ''' after the change. Rows already in the table keep the CloseCycle value they hold.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CloseCycleColumn() As DataColumn
                Get
                    Return Me.columnCloseCycle
                End Get
            End Property
            
            ''' <summary>
            ''' A Select or RowFilter expression can compare LCD and NCD by name within one row. The
            ''' expression text is parsed only when it is applied, so a misspelt column name shows
            ''' up at run time rather than at compile time.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LCDColumn() As DataColumn
                Get
                    Return Me.columnLCD
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NCDColumn() As DataColumn
                Get
                    Return Me.columnNCD
                End Get
            End Property
            
            ''' <summary>
            ''' If Expression is set on the returned column, BndCalc_c is computed from other
            ''' columns and the column turns read-only, so a direct write throws. The computed value
            ''' follows changes to those columns without any code here running.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BndCalc_cColumn() As DataColumn
                Get
                    Return Me.columnBndCalc_c
                End Get
            End Property
            
            ''' <summary>
            ''' Each column's Ordinal fixes its position in row.ItemArray. Code that reads ItemArray
            ''' by index breaks if ExFaceValue or any earlier column is moved with SetOrdinal. Reads
            ''' through this accessor keep finding the right column.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExFaceValueColumn() As DataColumn
                Get
                    Return Me.columnExFaceValue
                End Get
            End Property
            
            ''' <summary>
            ''' ExPreAcq, ExPreAcqSC and PreAcqSC are three independent columns that share parts of
            ''' their names. A value written to one is not copied to the others, and any of them may
            ''' be DBNull while the rest hold values.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExPreAcqColumn() As DataColumn
                Get
                    Return Me.columnExPreAcq
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExPreAcqSCColumn() As DataColumn
                Get
                    Return Me.columnExPreAcqSC
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PreAcqSCColumn() As DataColumn
                Get
                    Return Me.columnPreAcqSC
                End Get
            End Property
            
            ''' <summary>
            ''' table.Compute("Sum(TestValue)", filter) aggregates by column name and passes over
            ''' DBNull values. When no row matches the filter, the result is DBNull.Value rather
            ''' than zero, so the caller has to check it before converting.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TestValueColumn() As DataColumn
                Get
                    Return Me.columnTestValue
                End Get
            End Property
            
            ''' <summary>
            ''' Rows.Find searches only the table's PrimaryKey columns. A lookup by vaHedgeTagKey
            ''' therefore goes through Select or a DataView unless that column is made part of the
            ''' key. Find throws a MissingPrimaryKeyException if no key is set at all.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property vaHedgeTagKeyColumn() As DataColumn
                Get
                    Return Me.columnvaHedgeTagKey
                End Get
            End Property
            
            ''' <summary>
            ''' The column's DataType decides what iMultiEvtFlag may hold. Assigning a value that
            ''' cannot be converted to that type throws an ArgumentException that names the column,
            ''' and the row keeps its old value.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property iMultiEvtFlagColumn() As DataColumn
                Get
                    Return Me.columniMultiEvtFlag
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property fPriceMultipleColumn() As DataColumn
                Get
                    Return Me.columnfPriceMultiple
                End Get
            End Property
            
            ''' <summary>
            ''' Between row.BeginEdit and EndEdit, a write to fRefPrice goes into the proposed
            ''' version, and reads return it. CancelEdit drops the write, and the row goes back to
            ''' the value it had before BeginEdit.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property fRefPriceColumn() As DataColumn
                Get
                    Return Me.columnfRefPrice
                End Get
            End Property
            
            ''' <summary>
            ''' A ColumnChanging or ColumnChanged handler on this table receives this same object as
            ''' e.Column when iDelta is written. The handler can therefore test e.Column Is
            ''' iDeltaColumn by reference instead of comparing names.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property iDeltaColumn() As DataColumn
                Get
                    Return Me.columniDelta
                End Get
            End Property
            
            ''' <summary>
            ''' Writing ValFlag on a row in the Unchanged state moves the row to Modified, which
            ''' makes GetChanges include it. RejectChanges puts back the value the row held at the
            ''' last AcceptChanges.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValFlagColumn() As DataColumn
                Get
                    Return Me.columnValFlag
                End Get
            End Property
            
            ''' <summary>
            ''' Setting AllowDBNull to False on the returned column throws a DataException at once
            ''' if any row already holds DBNull in Duration. Once the setting is in place, writing
            ''' DBNull.Value throws a NoNullAllowedException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DurationColumn() As DataColumn
                Get
                    Return Me.columnDuration
                End Get
            End Property
            
            ''' <summary>
            ''' Caption can be changed on the returned column to alter the header a bound grid
            ''' shows. ColumnName stays as it is, so lookups by "MaturityProfit" keep working.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MaturityProfitColumn() As DataColumn
                Get
                    Return Me.columnMaturityProfit
                End Get
            End Property
            
            ''' <summary>
            ''' row.SetColumnError(qInvTypeColumn, message) attaches an error text to this one cell.
            ''' The row's HasErrors then turns True, the table's GetErrors returns the row, and
            ''' ClearErrors removes the text.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qInvTypeColumn() As DataColumn
                Get
                    Return Me.columnqInvType
                End Get
            End Property
            
            ''' <summary>
            ''' Setting ColumnMapping on the returned column changes how WriteXml writes BCC.
            ''' Attribute puts the value on the row element, Hidden leaves it out of the output, and
            ''' Element, the default, writes it as a child element.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BCCColumn() As DataColumn
                Get
                    Return Me.columnBCC
                End Get
            End Property
            
            ''' <summary>
            ''' Writing KeyInDate leaves KeyInBy untouched, and the reverse is also true, so a row
            ''' can hold one without the other. Each has to be tested with IsNull on its own.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            ''' <summary>
            ''' A missing qStockCode1 is DBNull.Value, not Nothing. A test such as
            ''' row(qStockCode1Column) Is Nothing is therefore False for an empty cell, and
            ''' row.IsNull is the check that catches it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStockCode1Column() As DataColumn
                Get
                    ' qStockCode1 has no unsuffixed partner among the columns exposed here. It
                    ' must still be read under its full name, because a lookup by "qStockCode"
                    ' does not find it.
                    Return Me.columnqStockCode1
                End Get
            End Property
            
            ''' <summary>
            ''' The four columns qEqtLink, qBndLink, qCshLink and qDerLink are read and written
            ''' separately. A row may hold values in several of them at once, and this table does
            ''' not choose which one applies.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qEqtLinkColumn() As DataColumn
                Get
                    Return Me.columnqEqtLink
                End Get
            End Property
            
            ''' <summary>
            ''' A DataRelation or ForeignKeyConstraint on qBndLink needs a parent column of the same
            ''' DataType. A mismatch throws an InvalidConstraintException when the relation is
            ''' created.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qBndLinkColumn() As DataColumn
                Get
                    Return Me.columnqBndLink
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCshLinkColumn() As DataColumn
                Get
                    Return Me.columnqCshLink
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qDerLinkColumn() As DataColumn
                Get
                    Return Me.columnqDerLink
                End Get
            End Property
            
            ''' <summary>
            ''' Select and RowFilter compare strings under the table's CaseSensitive setting. A
            ''' DataSet leaves that setting False unless told otherwise, and with it False a filter
            ''' on ISINCode matches codes whatever their letter case.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ISINCodeColumn() As DataColumn
                Get
                    Return Me.columnISINCode
                End Get
            End Property
            
            ''' <summary>
            ''' qAssetClass and ComplianceAssetClass are separate columns that can disagree within
            ''' the same row. Grouping or filtering on one tells nothing about the other.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qAssetClassColumn() As DataColumn
                Get
                    Return Me.columnqAssetClass
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ComplianceAssetClassColumn() As DataColumn
                Get
                    Return Me.columnComplianceAssetClass
                End Get
            End Property
            
            ''' <summary>
            ''' In a filter on StockName, LIKE treats * and % as wildcards only at the start or end
            ''' of the pattern. A wildcard placed in the middle makes the expression throw an
            ''' EvaluateException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockNameColumn() As DataColumn
                Get
                    Return Me.columnStockName
                End Get
            End Property
            
            ''' <summary>
            ''' A single quote inside a value placed in a filter on Description must be doubled, so
            ''' the text it's is written as 'it''s'. Left single, the quote ends the literal and
            ''' parsing fails.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DescriptionColumn() As DataColumn
                Get
                    Return Me.columnDescription
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qProductType1Column() As DataColumn
                Get
                    ' The same holds for qProductType1: a lookup by "qProductType" does not
                    ' resolve to this column.
                    Return Me.columnqProductType1
                End Get
            End Property
            
            ''' <summary>
            ''' IssuedSize and PaidUpCapital are stored separately, and nothing here checks one
            ''' against the other when either is written.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property IssuedSizeColumn() As DataColumn
                Get
                    Return Me.columnIssuedSize
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qIssuerCodeColumn() As DataColumn
                Get
                    Return Me.columnqIssuerCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qKLSESectorColumn() As DataColumn
                Get
                    Return Me.columnqKLSESector
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qIntSector1Column() As DataColumn
                Get
                    ' qIntSector1 is a separate column from qIntSector. A DataTable needs each
                    ' column name to be distinct, so both names must stay as they are. Code that
                    ' reads only one of them gets only that column's value, and the two may differ
                    ' in any row.
                    Return Me.columnqIntSector1
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qAssetAccTypeColumn() As DataColumn
                Get
                    Return Me.columnqAssetAccType
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockCurrencyColumn() As DataColumn
                Get
                    Return Me.columnStockCurrency
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCountryIDColumn() As DataColumn
                Get
                    Return Me.columnqCountryID
                End Get
            End Property
            
            ''' <summary>
            ''' Inactive is only a column. Rows keep appearing in Count, in Item and in every
            ''' DataView until a filter on Inactive hides them.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property InactiveColumn() As DataColumn
                Get
                    Return Me.columnInactive
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockCycleColumn() As DataColumn
                Get
                    Return Me.columnStockCycle
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LowCostMVColumn() As DataColumn
                Get
                    Return Me.columnLowCostMV
                End Get
            End Property
            
            ''' <summary>
            ''' ListedFlag, IslamicFlag, ForeignStock and UnitTrust are each set per row and
            ''' independently. A filter that needs several of them must name each one, and a row
            ''' holding DBNull in a compared column fails an equality test such as "ListedFlag = 1".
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
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDate1Column() As DataColumn
                Get
                    ' KeyInDate1 and KeyInDate are two columns, as are KeyInBy1 and KeyInBy. Code
                    ' that stamps who keyed in a row and when must choose which pair it means.
                    ' Filling one pair leaves the other pair as it was loaded.
                    Return Me.columnKeyInDate1
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInBy1Column() As DataColumn
                Get
                    Return Me.columnKeyInBy1
                End Get
            End Property
            
            ''' <summary>
            ''' Nothing in this table ties RebateFeeRate to RebatableFlag. A rate can be stored on a
            ''' row whatever RebatableFlag holds, so code that uses the rate decides for itself
            ''' whether the flag must be read first.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RebatableFlagColumn() As DataColumn
                Get
                    Return Me.columnRebatableFlag
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RebateFeeRateColumn() As DataColumn
                Get
                    Return Me.columnRebateFeeRate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property IDSourceColumn() As DataColumn
                Get
                    Return Me.columnIDSource
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qEqtLink1Column() As DataColumn
                Get
                    ' qEqtLink1 and qEqtLink are separate columns. Joining or filtering on one
                    ' says nothing about the value held in the other.
                    Return Me.columnqEqtLink1
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PaidUpCapitalColumn() As DataColumn
                Get
                    Return Me.columnPaidUpCapital
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnitTrustColumn() As DataColumn
                Get
                    Return Me.columnUnitTrust
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStockTypeColumn() As DataColumn
                Get
                    Return Me.columnqStockType
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Board1Column() As DataColumn
                Get
                    ' Board1 and Board are separate columns that may hold different values in the
                    ' same row. Code that filters by board has to name the one it intends.
                    Return Me.columnBoard1
                End Get
            End Property
            
            ''' <summary>
            ''' LoadDataRow with fAcceptChanges set to True writes TranCall and the other columns
            ''' into the row that matches on the primary key, or adds a new row if none matches.
            ''' Either way, the row ends in the Unchanged state.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranCallColumn() As DataColumn
                Get
                    Return Me.columnTranCall
                End Get
            End Property
            
            ''' <summary>
            ''' If Columns.Remove takes Exchange out of the table, this property still returns the
            ''' removed object. Its Table is then Nothing, and indexing a row with it throws an
            ''' ArgumentException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExchangeColumn() As DataColumn
                Get
                    Return Me.columnExchange
                End Get
            End Property
            
            ''' <summary>
            ''' OtherCode1 and OtherCode2 are two columns with no order between them. A lookup that
            ''' must find a code in either one has to test both, as in "OtherCode1 = 'x' OR
            ''' OtherCode2 = 'x'".
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OtherCode1Column() As DataColumn
                Get
                    Return Me.columnOtherCode1
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OtherCode2Column() As DataColumn
                Get
                    Return Me.columnOtherCode2
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ForeignStockColumn() As DataColumn
                Get
                    Return Me.columnForeignStock
                End Get
            End Property
            
            ''' <summary>
            ''' ImportRow copies ExercisePrice, ExerciseDate and every other column into a table
            ''' with the same schema, and it keeps the row's state and original values. A row added
            ''' through Rows.Add is marked Added instead.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExercisePriceColumn() As DataColumn
                Get
                    Return Me.columnExercisePrice
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExerciseDateColumn() As DataColumn
                Get
                    Return Me.columnExerciseDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ParValColumn() As DataColumn
                Get
                    Return Me.columnParVal
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MaturityDate1Column() As DataColumn
                Get
                    ' MaturityDate1 is likewise reachable only by its full name.
                    Return Me.columnMaturityDate1
                End Get
            End Property
            
            ''' <summary>
            ''' Merge matches columns by name, so EqtCustAddDesc values arrive only if the source
            ''' table has a column of exactly that name. With MissingSchemaAction.Add, columns found
            ''' only in the source are added to this table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EqtCustAddDescColumn() As DataColumn
                Get
                    Return Me.columnEqtCustAddDesc
                End Get
            End Property
            
            ''' <summary>
            ''' Rows.Clear removes every row at once without marking any as Deleted, so Count drops
            ''' to zero straight away. A loop that calls Rows.Remove while counting up from 0 skips
            ''' the row after each removal, because later rows shift down one index. Counting down
            ''' from Count - 1 avoids that.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(False)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Count always equals Rows.Count. That total includes rows marked Deleted
                    ' until AcceptChanges removes them, and it excludes rows made with NewRow that
                    ' have not yet been added. For example, with 5 rows loaded and 1 deleted,
                    ' Count stays 5 until AcceptChanges runs and then becomes 4. Loops that skip
                    ' deleted rows must check RowState rather than trust Count. Browsable(False)
                    ' keeps this property out of the designer's property grid.
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Index is zero-based, so valid values run from 0 to Count - 1. With Count at 3, the
            ''' valid indexes are 0, 1 and 2, and index 3 makes the row collection throw an
            ''' IndexOutOfRangeException. Row order follows the order in which rows were loaded or
            ''' added. Sorting a DataView over this table does not change which row a given index
            ''' returns.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pvLorvoVexPositionMstHstGetEqtHoldingSelectRow
                Get
                    ' The CType cast throws an InvalidCastException if the row at this index is
                    ' not a pvLorvoVexPositionMstHstGetEqtHoldingSelectRow. A row marked Deleted is
                    ' still returned here. Reading its current values then throws a
                    ' DeletedRowInaccessibleException, so check RowState before reading.
                    Return CType(Me.Rows(index),pvLorvoVexPositionMstHstGetEqtHoldingSelectRow)
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
