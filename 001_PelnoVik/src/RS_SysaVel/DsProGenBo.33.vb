Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace RS_SysaVel
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class pvLorvoVexPositionMstHstGetEqtHoldingSelectDataTable
            Inherits TypedTableBase(Of pvLorvoVexPositionMstHstGetEqtHoldingSelectRow)
            
            ''' <summary>
            ''' The debugger attribute makes a debugger step over this getter when only user code is
            ''' shown. The getter does no lookup by name. It returns whatever DataColumn object the
            ''' field holds, so callers share that one instance and get Nothing if the field was
            ''' never set.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AmortAccreationColumn() As DataColumn
                Get
                    ' Renaming the column in the table schema does not change which object this
                    ' returns. It always hands back the field, so the field and the schema column
                    ' must stay the same object.
                    Return Me.columnAmortAccreation
                End Get
            End Property
            
            ''' <summary>
            ''' DRAmortAccreColumn, CRAmortAccreColumn and AmortAccreationColumn are three separate
            ''' DataColumn objects. Code that reads one of them gets nothing from the other two.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DRAmortAccreColumn() As DataColumn
                Get
                    ' The getter hands out the live column object. A caller that sets AllowDBNull
                    ' or MaxLength on it changes the rule for every row already in the table and
                    ' for every row added later, not only for its own use.
                    Return Me.columnDRAmortAccre
                End Get
            End Property
            
            ''' <summary>
            ''' This pair of attributes sits on every column getter in this class. A getter added
            ''' among them should carry both if it is meant to behave the same way under the
            ''' debugger and in tooling.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRAmortAccreColumn() As DataColumn
                Get
                    ' When the row holds DBNull here, row(CRAmortAccreColumn) returns
                    ' DBNull.Value, and a direct cast of that to a numeric type throws
                    ' InvalidCastException. Test row.IsNull(CRAmortAccreColumn) first.
                    Return Me.columnCRAmortAccre
                End Get
            End Property
            
            ''' <summary>
            ''' DiminutionColumn, DRDiminutionColumn and CRDiminutionColumn are separate columns.
            ''' Changing a value in one does not update the others.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DiminutionColumn() As DataColumn
                Get
                    ' Passing this DataColumn to a row's indexer reaches the value through the
                    ' column object, so the name lookup that row("...") performs is skipped.
                    Return Me.columnDiminution
                End Get
            End Property
            
            ''' <summary>
            ''' DataView.Sort, DataTable.Select and Compute take strings. They see this column only
            ''' by its ColumnName, never by the property name DRDiminutionColumn, and the two need
            ''' not match.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DRDiminutionColumn() As DataColumn
                Get
                    ' If this column is removed from the table's Columns collection, the field
                    ' still holds it. Using it to index a row of this table then throws
                    ' ArgumentException, because the column no longer belongs to the table.
                    Return Me.columnDRDiminution
                End Get
            End Property
            
            ''' <summary>
            ''' The Table property of the returned column gives back the owning table. A handler
            ''' that receives only the column can therefore reach its table without another
            ''' reference.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRDiminutionColumn() As DataColumn
                Get
                    ' In a ColumnChanging or ColumnChanged handler, comparing e.Column with this
                    ' property by reference (Is) tells the handler that CRDiminution was the
                    ' column being set.
                    Return Me.columnCRDiminution
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qBankAccNoColumn() As DataColumn
                Get
                    ' DataType on a column cannot be changed once the table holds rows. Assigning
                    ' a new type to qBankAccNoColumn.DataType after the table is filled throws
                    ' ArgumentException.
                    Return Me.columnqBankAccNo
                End Get
            End Property
            
            ''' <summary>
            ''' qIntSectorColumn and qIntSector1Column are different columns. The trailing 1 is the
            ''' only thing that tells them apart, so pick the property by its exact name.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qIntSectorColumn() As DataColumn
                Get
                    ' Setting Unique to True on this shared column adds a UniqueConstraint to the
                    ' table. After that, adding a second row with an equal qIntSector value throws
                    ' ConstraintException, and existing duplicates make the assignment itself
                    ' fail.
                    Return Me.columnqIntSector
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qRankColumn() As DataColumn
                Get
                    ' Reading through this column with DataRowVersion.Original throws
                    ' VersionNotFoundException for rows in the Added state, because such rows have
                    ' no original values yet.
                    Return Me.columnqRank
                End Get
            End Property
            
            ''' <summary>
            ''' BoardColumn and Board1Column are separate columns whose names differ only by the
            ''' trailing 1. Filters and bindings written against one do not see values in the other.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BoardColumn() As DataColumn
                Get
                    ' DataTable.Merge matches columns by ColumnName, not by the property used
                    ' here. Merged data lands in this column only when the source column carries
                    ' the same name.
                    Return Me.columnBoard
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CloseCycleColumn() As DataColumn
                Get
                    ' A DefaultValue set on this column is copied into rows created by NewRow
                    ' afterwards. Rows already in the table keep the values they had.
                    Return Me.columnCloseCycle
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LCDColumn() As DataColumn
                Get
                    ' Setting Expression on this column turns it into a computed column. Assigning
                    ' a value through it then throws, and every consumer of LCDColumn sees that
                    ' change because the object is shared.
                    Return Me.columnLCD
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NCDColumn() As DataColumn
                Get
                    ' Ordinal can shift when columns are reordered with SetOrdinal or removed.
                    ' Holding NCDColumn keeps pointing at the right column, whereas a cached
                    ' NCDColumn.Ordinal can go stale.
                    Return Me.columnNCD
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BndCalc_cColumn() As DataColumn
                Get
                    ' If ReadOnly is set on this column, assigning a value through it to a row
                    ' already in the table throws ReadOnlyException.
                    Return Me.columnBndCalc_c
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExFaceValueColumn() As DataColumn
                Get
                    ' Compute("Sum(...)", filter) over this column returns DBNull, not zero, when
                    ' no row matches or every matching value is DBNull. A numeric conversion of
                    ' the result needs a DBNull check first.
                    Return Me.columnExFaceValue
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExPreAcqColumn() As DataColumn
                Get
                    ' RejectChanges on a row restores the value this column held at the last
                    ' AcceptChanges. Any unsaved edits made through this column are lost in that
                    ' one call.
                    Return Me.columnExPreAcq
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExPreAcqSCColumn() As DataColumn
                Get
                    ' ExPreAcqSCColumn and PreAcqSCColumn return two different fields of the same
                    ' declared type. Swapping one for the other still compiles and only shows up
                    ' in the data.
                    Return Me.columnExPreAcqSC
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PreAcqSCColumn() As DataColumn
                Get
                    ' The return type is plain DataColumn, so nothing at compile time stops
                    ' passing this column to a row of another table. The row indexer rejects that
                    ' at run time with ArgumentException.
                    Return Me.columnPreAcqSC
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TestValueColumn() As DataColumn
                Get
                    ' GetChanges builds a new table with its own cloned columns. TestValueColumn
                    ' of this table cannot index rows of that copy; use the copy's column of the
                    ' same name instead.
                    Return Me.columnTestValue
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property vaHedgeTagKeyColumn() As DataColumn
                Get
                    ' A DataRelation built on this column needs the parent and child columns to
                    ' share one DataType. Creating the relation with mismatched types throws.
                    Return Me.columnvaHedgeTagKey
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property iMultiEvtFlagColumn() As DataColumn
                Get
                    ' Select and RowFilter convert a literal to this column's DataType before
                    ' comparing. A literal that cannot be converted makes the filter throw instead
                    ' of matching nothing.
                    Return Me.columniMultiEvtFlag
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property fPriceMultipleColumn() As DataColumn
                Get
                    ' row(fPriceMultipleColumn) reads the default version. Between BeginEdit and
                    ' EndEdit that is the proposed value; otherwise it is the current one.
                    Return Me.columnfPriceMultiple
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property fRefPriceColumn() As DataColumn
                Get
                    ' During an edit started with BeginEdit, row(fRefPriceColumn,
                    ' DataRowVersion.Current) still returns the value from before the edit, while
                    ' the plain indexer returns the proposed one. CancelEdit drops the proposed
                    ' value.
                    Return Me.columnfRefPrice
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property iDeltaColumn() As DataColumn
                Get
                    ' A ColumnChanging handler may replace e.ProposedValue for this column. The
                    ' value stored is whatever ProposedValue holds when the handler returns.
                    Return Me.columniDelta
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValFlagColumn() As DataColumn
                Get
                    ' Setting AllowDBNull to False on this column throws DataException if any
                    ' existing row already holds DBNull in it.
                    Return Me.columnValFlag
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DurationColumn() As DataColumn
                Get
                    ' DataTable supports concurrent reads only. Threads that write through
                    ' DurationColumn while others read the same table need locking outside this
                    ' class.
                    Return Me.columnDuration
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MaturityProfitColumn() As DataColumn
                Get
                    ' The column's ColumnMapping decides how WriteXml writes it.
                    ' MappingType.Hidden leaves MaturityProfit out of the XML output entirely.
                    Return Me.columnMaturityProfit
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qInvTypeColumn() As DataColumn
                Get
                    ' Changing ColumnName on this column to a name another column of the table
                    ' already uses throws DuplicateNameException.
                    Return Me.columnqInvType
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BCCColumn() As DataColumn
                Get
                    ' With AutoIncrement on, new rows get values starting at AutoIncrementSeed and
                    ' stepping by AutoIncrementStep. For example, seed 1 and step 1 give 1, 2, 3
                    ' for three new rows.
                    Return Me.columnBCC
                End Get
            End Property
            
            ''' <summary>
            ''' KeyInDateColumn and KeyInDate1Column are two distinct columns. The same applies to
            ''' KeyInByColumn and KeyInBy1Column. Code that reads the date from one and the user
            ''' from the other mixes two sources.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As DataColumn
                Get
                    ' An ascending DataView sort on this column puts rows holding DBNull before
                    ' all rows with a value.
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As DataColumn
                Get
                    ' If this column holds strings, comparisons in Select and RowFilter follow the
                    ' table's CaseSensitive setting. That setting is False by default, so "abc"
                    ' and "ABC" match.
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            ''' <summary>
            ''' Only the property name tells qStockCode1Column apart from any other stock code
            ''' column. Select it by exact name.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStockCode1Column() As DataColumn
                Get
                    ' DataRowCollection.Find searches only the primary key. Looking rows up by
                    ' qStockCode1 goes through Select or a DataView, which reference the column by
                    ' its ColumnName.
                    Return Me.columnqStockCode1
                End Get
            End Property
            
            ''' <summary>
            ''' qEqtLinkColumn and qEqtLink1Column are separate DataColumn objects. A value set
            ''' through one is not visible through the other.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qEqtLinkColumn() As DataColumn
                Get
                    ' A DataView sorted on this column can return all rows with one value through
                    ' FindRows. Duplicates come back together, and a value that is absent gives an
                    ' empty array.
                    Return Me.columnqEqtLink
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qBndLinkColumn() As DataColumn
                Get
                    ' Comparing two DataColumn references with Is checks identity. qBndLinkColumn
                    ' Is qCshLinkColumn is False even when both columns hold equal values in every
                    ' row.
                    Return Me.columnqBndLink
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCshLinkColumn() As DataColumn
                Get
                    ' Putting this column in PrimaryKey makes the table reject DBNull and
                    ' duplicate values in it from then on. If duplicates already exist, the
                    ' assignment to PrimaryKey throws.
                    Return Me.columnqCshLink
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qDerLinkColumn() As DataColumn
                Get
                    ' Expression columns of the table that name this column are recomputed when
                    ' its value changes, so one write through qDerLinkColumn can change several
                    ' cells of the row.
                    Return Me.columnqDerLink
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ISINCodeColumn() As DataColumn
                Get
                    ' For a string column, a MaxLength of -1 means no limit. A positive MaxLength
                    ' rejects longer values when they are assigned.
                    Return Me.columnISINCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qAssetClassColumn() As DataColumn
                Get
                    ' An error set with row.SetColumnError(qAssetClassColumn, text) is tied to
                    ' this column object. GetColumnsInError lists the column until ClearErrors is
                    ' called.
                    Return Me.columnqAssetClass
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ComplianceAssetClassColumn() As DataColumn
                Get
                    ' Reading a Deleted row through this column with the default version throws
                    ' DeletedRowInaccessibleException. Use DataRowVersion.Original to see the
                    ' value the row had before deletion.
                    Return Me.columnComplianceAssetClass
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockNameColumn() As DataColumn
                Get
                    ' Namespace and Prefix on this column change only the XML that WriteXml and
                    ' WriteXmlSchema produce, not the stored values or any filter.
                    Return Me.columnStockName
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DescriptionColumn() As DataColumn
                Get
                    ' Caption returns ColumnName until a caption is set. Setting Caption on this
                    ' column changes neither filters nor lookups by name.
                    Return Me.columnDescription
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qProductType1Column() As DataColumn
                Get
                    ' Entries added to ExtendedProperties of this column stay with the column
                    ' object and are copied when the table is cloned.
                    Return Me.columnqProductType1
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property IssuedSizeColumn() As DataColumn
                Get
                    ' Compute("Avg(...)") skips DBNull rows. Values 10, DBNull and 20 in this
                    ' column average to 15, not 10.
                    Return Me.columnIssuedSize
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qIssuerCodeColumn() As DataColumn
                Get
                    ' Count over this column in Compute counts only non-null values. Three rows
                    ' with one DBNull in qIssuerCode give 2.
                    Return Me.columnqIssuerCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qKLSESectorColumn() As DataColumn
                Get
                    ' Select filtering on this column returns a new array. Rows that later start
                    ' or stop matching are not added to or removed from that array.
                    Return Me.columnqKLSESector
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qIntSector1Column() As DataColumn
                Get
                    ' DataView.ToTable(True, name) with this column's ColumnName yields one row
                    ' per distinct value found in it.
                    Return Me.columnqIntSector1
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qAssetAccTypeColumn() As DataColumn
                Get
                    ' The property is ReadOnly, so callers cannot assign a different column to it.
                    ' Replacing the column means changing the field it returns.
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
                    ' Clear on the table removes every row but leaves the columns. The field
                    ' returned here still belongs to the table after Clear.
                    Return Me.columnqCountryID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property InactiveColumn() As DataColumn
                Get
                    ' A DataView with a RowFilter on this column stays in step with edits. A row
                    ' leaves the view once an edit ends with a value that no longer matches.
                    Return Me.columnInactive
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockCycleColumn() As DataColumn
                Get
                    ' ImportRow copies values across by matching column names. A source table
                    ' without a column of this name leaves this column at its default or DBNull in
                    ' the new row.
                    Return Me.columnStockCycle
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LowCostMVColumn() As DataColumn
                Get
                    ' LoadDataRow fills columns by position in the values array. The slot for
                    ' LowCostMV is this column's Ordinal, not its name.
                    Return Me.columnLowCostMV
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ListedFlagColumn() As DataColumn
                Get
                    ' AcceptChanges makes the current value in this column the new original. A
                    ' later RejectChanges cannot go back past that call.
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
            
            ''' <summary>
            ''' The trailing 1 separates this column from KeyInDateColumn. Expressions and sort
            ''' strings must use the exact column name for the intended one.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDate1Column() As DataColumn
                Get
                    ' If this column holds DateTime values, a DataView sort orders them by time. A
                    ' string column of dates would sort character by character instead.
                    Return Me.columnKeyInDate1
                End Get
            End Property
            
            ''' <summary>
            ''' This column is a different DataColumn from KeyInByColumn, even though the names
            ''' differ only by the trailing 1.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInBy1Column() As DataColumn
                Get
                    Return Me.columnKeyInBy1
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RebatableFlagColumn() As DataColumn
                Get
                    ' Reading through this column with DataRowVersion.Proposed throws
                    ' VersionNotFoundException unless the row is inside a BeginEdit.
                    Return Me.columnRebatableFlag
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RebateFeeRateColumn() As DataColumn
                Get
                    ' Arithmetic in a column Expression that uses this column yields DBNull when
                    ' either operand is DBNull. For example, 0.5 times DBNull gives DBNull, not 0.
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
            
            ''' <summary>
            ''' qEqtLink1Column differs from qEqtLinkColumn. Joins or lookups keyed on the equity
            ''' link must name the column they mean.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qEqtLink1Column() As DataColumn
                Get
                    ' With a ForeignKeyConstraint on this column as the child and
                    ' EnforceConstraints True, each non-null value needs a parent row with an
                    ' equal key. DBNull values are not checked.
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
                    ' An IN list in a Select filter on this column matches a row when the column
                    ' equals any listed value. DBNull in the column matches none of them.
                    Return Me.columnqStockType
                End Get
            End Property
            
            ''' <summary>
            ''' Board1Column is a different column from BoardColumn. Both can hold values in the
            ''' same row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Board1Column() As DataColumn
                Get
                    Return Me.columnBoard1
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranCallColumn() As DataColumn
                Get
                    Return Me.columnTranCall
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExchangeColumn() As DataColumn
                Get
                    ' If this column holds strings, LIKE in a filter accepts wildcards only at the
                    ' start or end of the pattern. 'A*' matches values beginning with A.
                    Return Me.columnExchange
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OtherCode1Column() As DataColumn
                Get
                    ' OtherCode1Column and OtherCode2Column differ only in their digit. A slip
                    ' between them compiles and shows up only in the data.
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
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExercisePriceColumn() As DataColumn
                Get
                    ' Convert.ToDecimal on a DBNull read through this column throws
                    ' InvalidCastException. Check IsNull before converting.
                    Return Me.columnExercisePrice
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExerciseDateColumn() As DataColumn
                Get
                    ' If this column holds dates, a filter on it takes its literal between #
                    ' signs, read in invariant culture.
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
            
            ''' <summary>
            ''' MaturityDate1Column is reached only by this name.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MaturityDate1Column() As DataColumn
                Get
                    Return Me.columnMaturityDate1
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EqtCustAddDescColumn() As DataColumn
                Get
                    ' A value assigned through this column is stored as given unless MaxLength is
                    ' set. With MaxLength 10, an 11-character string is rejected.
                    Return Me.columnEqtCustAddDesc
                End Get
            End Property
            
            ''' <summary>
            ''' Count gives the same value as Rows.Count, including rows in every RowState, because
            ''' the count is read straight from the Rows collection. Browsable(false) hides it from
            ''' property grids and designers. Code that calls it still works unchanged.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Rows.Count reads the collection at the moment of the call. A loop that adds
                    ' or removes rows must read Count again on each pass, or it will run past the
                    ' end or stop short.
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' This is the default property, so table(i) returns the typed row at position i in the
            ''' Rows collection. The index is zero based. A value below 0 or at or above Count makes
            ''' the Rows indexer throw instead of returning Nothing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pvLorvoVexPositionMstHstGetEqtHoldingSelectRow
                Get
                    ' CType converts the stored DataRow to the typed row class. If a row of
                    ' another type were ever in this table's Rows, the conversion would throw
                    ' InvalidCastException. Rows are not filtered here.
                    Return CType(Me.Rows(index),pvLorvoVexPositionMstHstGetEqtHoldingSelectRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Handlers of this event receive the typed row through the event handler delegate
            ''' type. They do not need to cast from DataRow the way DataTable.RowChanging handlers
            ''' do.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvLorvoVexPositionMstHstGetEqtHoldingSelectRowChanging As pvLorvoVexPositionMstHstGetEqtHoldingSelectRowChangeEventHandler
            
            ''' <summary>
            ''' This is the counterpart event for a completed change. It uses the same delegate type
            ''' as the Changing event, so one handler method can serve both.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvLorvoVexPositionMstHstGetEqtHoldingSelectRowChanged As pvLorvoVexPositionMstHstGetEqtHoldingSelectRowChangeEventHandler
            
            ''' <summary>
            ''' This event uses the same delegate type as the change events, so one handler
            ''' signature fits all three. Declaring it does not raise it. Nothing happens unless the
            ''' event is raised somewhere.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvLorvoVexPositionMstHstGetEqtHoldingSelectRowDeleting As pvLorvoVexPositionMstHstGetEqtHoldingSelectRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
