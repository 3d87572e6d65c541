Namespace RS_LimitEngine
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class pvLorvoVexPositionMstHstGetEqtHoldingSelectDataTable
        Inherits Global.System.Data.TypedTableBase(Of pvLorvoVexPositionMstHstGetEqtHoldingSelectRow)
        
        ''' <summary>
        ''' Each column accessor in this table returns the stored DataColumn field. It does not look
        ''' the column up by name on every call. Use these with DataRow indexers, such as
        ''' row(table.AmortAccreationColumn), so a column name is never typed as a string.
        ''' DebuggerNonUserCode makes the debugger step over these getters when only user code is
        ''' debugged. Every accessor below follows the same pattern.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AmortAccreationColumn() As Global.System.Data.DataColumn
            Get
                ' The getter only reads a field, so calling it inside a loop over many rows costs
                ' the same as reading it once into a local variable first.
                Return Me.columnAmortAccreation
            End Get
        End Property
        
        ''' <summary>
        ''' DRAmortAccre is its own column with its own field, separate from AmortAccreation and
        ''' CRAmortAccre. Reading one of the three never gives the value of another.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DRAmortAccreColumn() As Global.System.Data.DataColumn
            Get
                ' The returned DataColumn is the table's live object, not a copy, so setting a
                ' property on it such as Caption or DefaultValue changes that column for every
                ' other caller too.
                Return Me.columnDRAmortAccre
            End Get
        End Property
        
        ''' <summary>
        ''' CRAmortAccre is separate from both DRAmortAccre and AmortAccreation. Choose the accessor
        ''' by exact name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CRAmortAccreColumn() As Global.System.Data.DataColumn
            Get
                ' ReadOnly here only stops callers from replacing the field. They can still change
                ' the DataColumn it returns, and such a change stays in effect until it is changed
                ' again.
                Return Me.columnCRAmortAccre
            End Get
        End Property
        
        ''' <summary>
        ''' DiminutionColumn returns its field without any check. If that field held Nothing,
        ''' row(table.DiminutionColumn) would throw ArgumentNullException instead of reading a
        ''' value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DiminutionColumn() As Global.System.Data.DataColumn
            Get
                ' Renaming through this reference, as in DiminutionColumn.ColumnName = "X", breaks
                ' every Select, Sort or RowFilter string that still uses the old name.
                Return Me.columnDiminution
            End Get
        End Property
        
        ''' <summary>
        ''' DRDiminution is its own column, separate from Diminution and CRDiminution. Each has its
        ''' own backing field.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DRDiminutionColumn() As Global.System.Data.DataColumn
            Get
                ' When a row's value here may be DBNull, test row.IsNull(table.DRDiminutionColumn)
                ' first, because CType or Convert.ToDecimal on DBNull.Value throws
                ' InvalidCastException.
                Return Me.columnDRDiminution
            End Get
        End Property
        
        ''' <summary>
        ''' CRDiminution is separate from DRDiminution and Diminution. Reading the wrong accessor
        ''' gives another column's value with no error.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CRDiminutionColumn() As Global.System.Data.DataColumn
            Get
                ' To tell this column apart in a ColumnChanged or ColumnChanging handler, compare
                ' by reference with e.Column Is table.CRDiminutionColumn.
                Return Me.columnCRDiminution
            End Get
        End Property
        
        ''' <summary>
        ''' Build filter text from qBankAccNoColumn.ColumnName so the name is written in one place.
        ''' For example, table.Select(qBankAccNoColumn.ColumnName &amp; " IS NULL") returns the rows
        ''' with no value here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qBankAccNoColumn() As Global.System.Data.DataColumn
            Get
                ' Passing this column to a row of a different table throws ArgumentException,
                ' because a DataRow accepts only columns that belong to its own table.
                Return Me.columnqBankAccNo
            End Get
        End Property
        
        ''' <summary>
        ''' qIntSector is a different column from qIntSector1 further down. Each has its own field,
        ''' so code must pick the one it means.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qIntSectorColumn() As Global.System.Data.DataColumn
            Get
                ' table.Columns.IndexOf(qIntSectorColumn) gives the column's ordinal, or -1 once
                ' the column has been removed from this table's Columns collection.
                Return Me.columnqIntSector
            End Get
        End Property
        
        ''' <summary>
        ''' qRankColumn can key a view sort, for example DefaultView.Sort = qRankColumn.ColumnName
        ''' &amp; " DESC", which reorders the view without touching the table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qRankColumn() As Global.System.Data.DataColumn
            Get
                ' A sort on the view leaves the Rows collection as it was, so table(i) still
                ' returns rows in insertion order. Only the DataView is reordered.
                Return Me.columnqRank
            End Get
        End Property
        
        ''' <summary>
        ''' Board is separate from Board1 further down. The two accessors return different
        ''' DataColumn objects.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BoardColumn() As Global.System.Data.DataColumn
            Get
                ' row(table.BoardColumn, DataRowVersion.Original) returns the value as it was
                ' before the latest edit. After AcceptChanges the Original and Current versions
                ' hold the same value.
                Return Me.columnBoard
            End Get
        End Property
        
        ''' <summary>
        ''' CloseCycleColumn.DataType reports the column's .NET type. Changing DataType while the
        ''' table holds rows throws ArgumentException, so the type stays fixed once data is loaded.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CloseCycleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCloseCycle
            End Get
        End Property
        
        ''' <summary>
        ''' If LCD holds strings, filters and sorts on it follow the table's CaseSensitive setting.
        ''' With CaseSensitive set to False, the values "abc" and "ABC" match.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LCDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLCD
            End Get
        End Property
        
        ''' <summary>
        ''' NCDColumn.Ordinal gives the column's zero-based position. row(ordinal) reads the same
        ''' value as row(NCDColumn), but it silently reads another column if SetOrdinal reorders the
        ''' columns. The reference does not have that problem.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NCDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNCD
            End Get
        End Property
        
        ''' <summary>
        ''' Setting Expression on the object BndCalc_cColumn returns turns it into a computed
        ''' column. Its value is then derived for each row, and assigning to it directly throws
        ''' ReadOnlyException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BndCalc_cColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBndCalc_c
            End Get
        End Property
        
        ''' <summary>
        ''' For a numeric column, table.Compute("Sum(" &amp; ExFaceValueColumn.ColumnName &amp; ")",
        ''' "") adds the values of all rows. On an empty table it returns DBNull, not zero.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ExFaceValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExFaceValue
            End Get
        End Property
        
        ''' <summary>
        ''' Compute("Max(" &amp; ExPreAcqColumn.ColumnName &amp; ")", filter) returns Object. Check
        ''' it against DBNull before casting, because a filter that matches no rows yields DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ExPreAcqColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExPreAcq
            End Get
        End Property
        
        ''' <summary>
        ''' ExPreAcqSCColumn and PreAcqSCColumn below return two separate fields. The shared
        ''' "PreAcqSC" in their names does not tie their values together.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ExPreAcqSCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExPreAcqSC
            End Get
        End Property
        
        ''' <summary>
        ''' A DefaultValue set on PreAcqSCColumn fills this column in rows made with NewRow after
        ''' that point. Rows already in the table keep the values they had.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PreAcqSCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPreAcqSC
            End Get
        End Property
        
        ''' <summary>
        ''' If TestValueColumn.AllowDBNull is False, adding a row or ending an edit with DBNull in
        ''' this column throws NoNullAllowedException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TestValueColumn() As Global.System.Data.DataColumn
            Get
                ' Setting AllowDBNull to False while any row already holds DBNull here throws
                ' DataException, so those rows must be filled or removed first.
                Return Me.columnTestValue
            End Get
        End Property
        
        ''' <summary>
        ''' This returns the column reference only. Whether a row holds a value in it is read
        ''' through the row, not through this accessor.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property vaHedgeTagKeyColumn() As Global.System.Data.DataColumn
            Get
                ' row.Field(Of T)(table.vaHedgeTagKeyColumn) from System.Data.DataSetExtensions
                ' returns Nothing for DBNull when T is a nullable or reference type. With a plain
                ' value type, it throws InvalidCastException instead.
                Return Me.columnvaHedgeTagKey
            End Get
        End Property
        
        ''' <summary>
        ''' With Option Strict On, row(table.iMultiEvtFlagColumn) returns Object and needs an
        ''' explicit cast. DirectCast works only when the boxed type matches exactly, so a boxed
        ''' Integer cannot be DirectCast to Short.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property iMultiEvtFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columniMultiEvtFlag
            End Get
        End Property
        
        ''' <summary>
        ''' If fPriceMultiple is 2 and fRefPrice is 1.5, both read as Decimal from the same row,
        ''' their product in code is 3. If either is DBNull, the cast throws before any product is
        ''' formed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property fPriceMultipleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfPriceMultiple
            End Get
        End Property
        
        ''' <summary>
        ''' A ColumnChanging handler sees e.ProposedValue before it is stored. Testing e.Column Is
        ''' fRefPriceColumn there lets the handler reject a value for this column alone by throwing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property fRefPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfRefPrice
            End Get
        End Property
        
        ''' <summary>
        ''' table.Select(iDeltaColumn.ColumnName &amp; " &lt; 0") returns a DataRow array. For rows
        ''' holding -1, 0 and 3 it returns one row, which can be cast to the typed row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property iDeltaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columniDelta
            End Get
        End Property
        
        ''' <summary>
        ''' In filter text on ValFlag, string literals go in single quotes, and a quote inside the
        ''' value is doubled, as in 'A''B'. Numbers are written without quotes.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ValFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValFlag
            End Get
        End Property
        
        ''' <summary>
        ''' DefaultView.ToTable(True, DurationColumn.ColumnName) builds a new table with one row per
        ''' distinct value. Rows holding 1, 1 and 2 give two rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DurationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDuration
            End Get
        End Property
        
        ''' <summary>
        ''' Columns.Remove(MaturityProfitColumn) detaches the column, but the field still holds it,
        ''' and its Table becomes Nothing. Using it with a row afterwards throws ArgumentException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MaturityProfitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaturityProfit
            End Get
        End Property
        
        ''' <summary>
        ''' Columns.Contains(qInvTypeColumn.ColumnName) tests by name only. To check that this very
        ''' object is present, compare Columns(name) Is qInvTypeColumn. The indexer gives Nothing
        ''' for an unknown name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qInvTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqInvType
            End Get
        End Property
        
        ''' <summary>
        ''' Merge matches columns by ColumnName. A source column spelled differently from BCC is
        ''' added or ignored according to MissingSchemaAction, and it is never mapped onto this
        ''' column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BCCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBCC
            End Get
        End Property
        
        ''' <summary>
        ''' KeyInDate and KeyInDate1 are two distinct columns with separate fields. A value read
        ''' from one says nothing about the other.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInDateColumn() As Global.System.Data.DataColumn
            Get
                ' If KeyInDate holds dates, date literals in a filter go between # marks in
                ' month/day/year order, whatever the current culture is.
                Return Me.columnKeyInDate
            End Get
        End Property
        
        ''' <summary>
        ''' KeyInBy is a separate column from KeyInBy1. Each accessor returns only its own
        ''' DataColumn.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInByColumn() As Global.System.Data.DataColumn
            Get
                ' For a string column, MaxLength caps the stored length. Assigning a longer string
                ' through row(KeyInByColumn) throws ArgumentException.
                Return Me.columnKeyInBy
            End Get
        End Property
        
        ''' <summary>
        ''' Setting qStockCode1Column.Unique to True adds a UniqueConstraint. Two rows with equal
        ''' values here then throw ConstraintException, unless EnforceConstraints is False on the
        ''' DataSet.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qStockCode1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnqStockCode1
            End Get
        End Property
        
        ''' <summary>
        ''' qEqtLink is separate from qEqtLink1 further down. Each accessor returns its own field.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qEqtLinkColumn() As Global.System.Data.DataColumn
            Get
                ' A DataRelation between qEqtLink and a column in another table needs the two
                ' columns to share a DataType. Otherwise the relation cannot be created and an
                ' exception is thrown.
                Return Me.columnqEqtLink
            End Get
        End Property
        
        ''' <summary>
        ''' DefaultView.RowFilter = qBndLinkColumn.ColumnName &amp; " IS NOT NULL" limits the view
        ''' to rows with a value here. The rows themselves stay in the table unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qBndLinkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqBndLink
            End Get
        End Property
        
        ''' <summary>
        ''' A filter such as "ISNULL(qCshLink, '') = ''", built from qCshLinkColumn.ColumnName,
        ''' matches both DBNull and empty-string rows in one test.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qCshLinkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqCshLink
            End Get
        End Property
        
        ''' <summary>
        ''' row.HasVersion(DataRowVersion.Proposed) is True only between BeginEdit and EndEdit.
        ''' Reading qDerLink with the Proposed version at other times throws
        ''' VersionNotFoundException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qDerLinkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqDerLink
            End Get
        End Property
        
        ''' <summary>
        ''' LIKE in a filter accepts * or % only at the start or end of a pattern. "ISINCode LIKE
        ''' 'AB*'" matches values that begin with AB, while a wildcard in the middle raises an
        ''' error.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ISINCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnISINCode
            End Get
        End Property
        
        ''' <summary>
        ''' DefaultView.FindRows needs Sort to be set on qAssetClass first, or it throws. It then
        ''' searches the view's index and returns an empty array when no row matches.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qAssetClassColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqAssetClass
            End Get
        End Property
        
        ''' <summary>
        ''' ComplianceAssetClassColumn and qAssetClassColumn are different DataColumn objects with
        ''' different fields. A filter on one takes no account of values in the other.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ComplianceAssetClassColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComplianceAssetClass
            End Get
        End Property
        
        ''' <summary>
        ''' A Caption set on StockNameColumn is what bound grids show as the header. ColumnName
        ''' stays the key for filters and lookups, so changing Caption alone does not affect code
        ''' that reads by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StockNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStockName
            End Get
        End Property
        
        ''' <summary>
        ''' StockName and Description are separate columns with separate fields. Code that shows one
        ''' will not pick up the other.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property
        
        ''' <summary>
        ''' ColumnMapping controls how WriteXml writes qProductType1. Setting it to
        ''' MappingType.Hidden leaves the column out of XML output, while the rows keep their
        ''' values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qProductType1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnqProductType1
            End Get
        End Property
        
        ''' <summary>
        ''' If IssuedSize is numeric, sorting on it orders by value. If its DataType is String, the
        ''' order is text order, so "10" sorts before "9".
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IssuedSizeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIssuedSize
            End Get
        End Property
        
        ''' <summary>
        ''' GetChanges returns a new table that has its own DataColumn objects. Read qIssuerCode
        ''' there through that table's Columns(name), because passing this accessor to the copy's
        ''' rows throws ArgumentException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qIssuerCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqIssuerCode
            End Get
        End Property
        
        ''' <summary>
        ''' If another column's Expression names qKLSESector, removing this column from the table
        ''' throws ArgumentException as long as that expression still refers to it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qKLSESectorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqKLSESector
            End Get
        End Property
        
        ''' <summary>
        ''' qIntSector1 is a separate column from qIntSector. The trailing 1 marks a distinct
        ''' column, not an alias for the other one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qIntSector1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnqIntSector1
            End Get
        End Property
        
        ''' <summary>
        ''' Between BeginLoadData and EndLoadData, constraint checks are suspended. A value written
        ''' to qAssetAccType in that window that breaks a constraint throws ConstraintException only
        ''' at EndLoadData.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qAssetAccTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqAssetAccType
            End Get
        End Property
        
        ''' <summary>
        ''' When grouping rows by StockCurrency in a Dictionary, map DBNull to a chosen key first.
        ''' CStr(DBNull.Value) throws InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StockCurrencyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStockCurrency
            End Get
        End Property
        
        ''' <summary>
        ''' ImportRow copies a row into another table by matching column names. If the target has no
        ''' column named qCountryIDColumn.ColumnName, that value is dropped.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qCountryIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqCountryID
            End Get
        End Property
        
        ''' <summary>
        ''' If Inactive is Boolean, the filter "Inactive = False" leaves out DBNull rows as well as
        ''' True ones. Add "OR Inactive IS NULL" to keep the rows that have no value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property InactiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInactive
            End Get
        End Property
        
        ''' <summary>
        ''' Setting StockCycleColumn.ReadOnly to True makes later assignments through
        ''' row(StockCycleColumn), on rows already in the table, throw ReadOnlyException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StockCycleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStockCycle
            End Get
        End Property
        
        ''' <summary>
        ''' If LowCostMV holds Decimal, sums keep exact decimal digits: 0.1 + 0.2 gives 0.3.
        ''' Converting to Double first gives 0.30000000000000004.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LowCostMVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLowCostMV
            End Get
        End Property
        
        ''' <summary>
        ''' table.Select("", ListedFlagColumn.ColumnName) returns all rows ordered by this column
        ''' and leaves DefaultView's sort and filter unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ListedFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnListedFlag
            End Get
        End Property
        
        ''' <summary>
        ''' The Namespace and Prefix of IslamicFlagColumn affect only XML output. They play no part
        ''' in filters, sorts or row access.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IslamicFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIslamicFlag
            End Get
        End Property
        
        ''' <summary>
        ''' KeyInDate1 is separate from KeyInDate above. Choose by exact name when reading or
        ''' filtering.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInDate1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeyInDate1
            End Get
        End Property
        
        ''' <summary>
        ''' KeyInBy1 is a distinct column from KeyInBy. The two are not kept in step by anything in
        ''' this table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInBy1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeyInBy1
            End Get
        End Property
        
        ''' <summary>
        ''' RejectChanges restores the Original value of RebatableFlag in each modified row. It also
        ''' removes rows added since the last AcceptChanges.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RebatableFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRebatableFlag
            End Get
        End Property
        
        ''' <summary>
        ''' Values read from RebateFeeRate come back boxed in the column's DataType.
        ''' Convert.ToDecimal accepts any numeric box, while DirectCast(value, Decimal) fails unless
        ''' that type is Decimal.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RebateFeeRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRebateFeeRate
            End Get
        End Property
        
        ''' <summary>
        ''' DataTable.Clone copies the schema into new DataColumn objects. IDSourceColumn still
        ''' returns the original table's column, not the clone's.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IDSourceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDSource
            End Get
        End Property
        
        ''' <summary>
        ''' qEqtLink1 is a distinct column from qEqtLink. Reading the wrong one gives no error, only
        ''' the other column's value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qEqtLink1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnqEqtLink1
            End Get
        End Property
        
        ''' <summary>
        ''' Summing PaidUpCapital in VB code throws OverflowException when the total passes the
        ''' range of the type used, for example 2,147,483,647 for Integer, instead of wrapping
        ''' round.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PaidUpCapitalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaidUpCapital
            End Get
        End Property
        
        ''' <summary>
        ''' A DataRowView from DefaultView is indexed by name or ordinal, not by DataColumn.
        ''' drv(UnitTrustColumn.ColumnName) reads the same value as drv.Row(UnitTrustColumn).
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UnitTrustColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnitTrust
            End Get
        End Property
        
        ''' <summary>
        ''' A two-key sort such as qStockTypeColumn.ColumnName &amp; ", " &amp;
        ''' Board1Column.ColumnName orders rows by qStockType first, then by Board1 within each
        ''' qStockType value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qStockTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqStockType
            End Get
        End Property
        
        ''' <summary>
        ''' Board1 is a distinct column from Board. Pick by exact name when binding or reading
        ''' values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Board1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBoard1
            End Get
        End Property
        
        ''' <summary>
        ''' A filter such as "TranCall IN ('A','B')" matches rows whose value equals either literal.
        ''' Rows with DBNull in TranCall do not match.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TranCallColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTranCall
            End Get
        End Property
        
        ''' <summary>
        ''' The table's Locale decides culture-sensitive string comparisons in sorts and filters on
        ''' Exchange. The same values can therefore order differently under different locales.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ExchangeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExchange
            End Get
        End Property
        
        ''' <summary>
        ''' OtherCode1 and OtherCode2 are separate fields, and nothing here copies a value from one
        ''' to the other. A search by code has to test both columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OtherCode1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherCode1
            End Get
        End Property
        
        ''' <summary>
        ''' A filter such as "OtherCode1 = 'X' OR OtherCode2 = 'X'" returns each matching row once,
        ''' even when both columns hold 'X'.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OtherCode2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherCode2
            End Get
        End Property
        
        ''' <summary>
        ''' table.Select(filter).Length counts the rows that meet a condition on ForeignStock, for
        ''' example 3 out of 10, without changing DefaultView.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ForeignStockColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnForeignStock
            End Get
        End Property
        
        ''' <summary>
        ''' If ExercisePrice holds Decimal, Math.Round rounds half to even by default, so 2.125
        ''' becomes 2.12 at two places. Pass MidpointRounding.AwayFromZero to get 2.13.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ExercisePriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExercisePrice
            End Get
        End Property
        
        ''' <summary>
        ''' For a DateTime column, DateTimeMode decides whether values are stored as Local, Utc or
        ''' Unspecified. That changes how they serialize across time zones.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ExerciseDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExerciseDate
            End Get
        End Property
        
        ''' <summary>
        ''' An Expression of "ParVal * 2" on another column yields 100 for a row with ParVal 50. It
        ''' updates whenever ParVal in that row changes.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ParValColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnParVal
            End Get
        End Property
        
        ''' <summary>
        ''' CDate(DBNull.Value) throws InvalidCastException, and Date has no null value. Keep a
        ''' missing MaturityDate1 as Nullable(Of Date) after checking IsNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MaturityDate1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaturityDate1
            End Get
        End Property
        
        ''' <summary>
        ''' row(EqtCustAddDescColumn).ToString() returns an empty string for DBNull instead of
        ''' throwing. That merges missing and empty values, so use IsNull when the two must stay
        ''' apart.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EqtCustAddDescColumn() As Global.System.Data.DataColumn
            Get
                ' A DataColumn holds no per-row value itself; values live in the rows. One
                ' returned object therefore serves reads on every row of this table.
                Return Me.columnEqtCustAddDesc
            End Get
        End Property
        
        ''' <summary>
        ''' Browsable(false) hides this member from designer property grids only. Code can still
        ''' call it as a normal public property. Because it is an instance property, table.Count
        ''' binds here rather than to the LINQ Count extension over the typed rows. That read takes
        ''' the collection's count directly, with no enumeration.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' This counts every row held in Rows, including rows marked Deleted until
                ' AcceptChanges removes them. It can therefore be higher than the number of live
                ' positions. For example, load 10 rows, delete 2 and skip AcceptChanges, and this
                ' still returns 10, not 8. A row made but never added to the table is not counted.
                ' An empty result set gives zero.
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' This is the default property, so callers can write table(i) instead of table.Item(i).
        ''' Rows come back in the order of the Rows collection, not in any key or sort order. A row
        ''' marked Deleted is still returned. Reading its current values throws
        ''' DeletedRowInaccessibleException, so test RowState first when deletions may be pending.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As pvLorvoVexPositionMstHstGetEqtHoldingSelectRow
            Get
                ' The cast succeeds only when the row at that position is a
                ' pvLorvoVexPositionMstHstGetEqtHoldingSelectRow. Any other DataRow type held in Rows
                ' raises InvalidCastException here instead of yielding Nothing. An index below
                ' zero, or at or above Count, raises IndexOutOfRangeException from the Rows
                ' collection. On an empty table every index fails, so check Count before indexing.
                Return CType(Me.Rows(index),pvLorvoVexPositionMstHstGetEqtHoldingSelectRow)
            End Get
        End Property
        
    End Class
    
End Class
End Namespace
