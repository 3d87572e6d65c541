Namespace RS_MatchingEngine
Partial Public Class DsProGenBo
    Inherits DataSet
    
    Partial Public Class spGetMissOutMaturedCshHoldingToGenerateMaturityRow
        Inherits DataRow
        
        ''' <summary>
        ''' DebuggerNonUserCodeAttribute makes the debugger step over these members while Just My
        ''' Code is on. To break inside them, that option has to be turned off.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCloseCycleNull() As Boolean
            ' DataRow.IsNull reads the row's default version. That is the Proposed version while
            ' an edit started with BeginEdit is open, and the Current version otherwise. So inside
            ' an open edit, IsCloseCycleNull returns True right after SetCloseCycleNull, and
            ' CancelEdit turns it back to the earlier answer. A Deleted row has no such version,
            ' and the call throws DeletedRowInaccessibleException. Only DBNull counts as null
            ' here: a stored zero is a value and gives False.
            Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.CloseCycleColumn)
        End Function
        
        ''' <summary>
        ''' Only CloseCycle is cleared; no other column in the row changes. Convert.DBNull is the
        ''' same object as DBNull.Value, so this is identical to assigning DBNull.Value to the
        ''' column.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCloseCycleNull()
            ' Writing DBNull through the indexer takes the normal DataRow change path.
            ' ColumnChanging and ColumnChanged fire, and an Unchanged row becomes Modified,
            ' keeping the old value as its Original version. For example, after SetCloseCycleNull
            ' on a freshly loaded row, RejectChanges brings the old CloseCycle back and
            ' AcceptChanges makes the null permanent. The write fails with NoNullAllowedException
            ' if the column's AllowDBNull is False, and with ReadOnlyException if the column is
            ' read-only. DataSet types are only safe for concurrent reads, so this write must not
            ' overlap with other threads using the same table.
            Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.CloseCycleColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Every pair from here on follows the CloseCycle pattern exactly. What is said there about
        ''' row versions, change events, RowState and failing writes holds for each of these columns
        ''' too.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsLCDNull() As Boolean
            Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.LCDColumn)
        End Function
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetLCDNull()
            ' For a row still in the Added state, this clear leaves RowState at Added.
            ' RejectChanges then removes the whole row from the table rather than restoring LCD. A
            ' Detached row made by NewRow stays Detached, and the table tracks nothing until that
            ' row is added.
            Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.LCDColumn) = System.Convert.DBNull
        End Sub
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNCDNull() As Boolean
            ' To learn whether NCD was null before the pending change, call IsNull(NCDColumn,
            ' DataRowVersion.Original). On an Added row that overload throws
            ' VersionNotFoundException, because such a row has no Original version.
            Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.NCDColumn)
        End Function
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNCDNull()
            ' Outside BeginEdit, each clear raises RowChanging and RowChanged at once. Clearing
            ' NCD and two other columns one after another therefore raises three RowChanged
            ' events. Between BeginEdit and EndEdit, the same three clears raise a single pair at
            ' EndEdit.
            Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.NCDColumn) = System.Convert.DBNull
        End Sub
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBndCalc_cNull() As Boolean
            Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.BndCalc_cColumn)
        End Function
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBndCalc_cNull()
            ' After the write, HasChanges on the owning DataSet returns True and GetChanges
            ' includes this row. That lasts until AcceptChanges or RejectChanges runs on the row,
            ' its table or the DataSet.
            Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.BndCalc_cColumn) = System.Convert.DBNull
        End Sub
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsExFaceValueNull() As Boolean
            ' DataRowExtensions.Field(Of Nullable(Of T)), with T the column's data type, returns
            ' Nothing exactly where this returns True. It reads ExFaceValue and its null state in
            ' one call instead of pairing this test with a separate read.
            Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.ExFaceValueColumn)
        End Function
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetExFaceValueNull()
            ' A ColumnChanging handler on the table receives DBNull.Value as e.ProposedValue and
            ' may replace it. Whatever the handler leaves is what gets stored, so
            ' IsExFaceValueNull can return False right after this call if such a handler exists.
            Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.ExFaceValueColumn) = System.Convert.DBNull
        End Sub
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsExPreAcqNull() As Boolean
            ' ExPreAcq, ExPreAcqSC and PreAcqSC are three columns, each with its own test. For
            ' example, a row holding DBNull in ExPreAcq and 5 in ExPreAcqSC gives True here and
            ' False from IsExPreAcqSCNull.
            Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.ExPreAcqColumn)
        End Function
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetExPreAcqNull()
            ' Any column whose Expression refers to ExPreAcq is recomputed after this write.
            ' Arithmetic on DBNull in a DataColumn expression yields DBNull, so such a computed
            ' column becomes null as well.
            Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.ExPreAcqColumn) = System.Convert.DBNull
        End Sub
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsExPreAcqSCNull() As Boolean
            Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.ExPreAcqSCColumn)
        End Function
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetExPreAcqSCNull()
            ' Clearing ExPreAcqSC does not touch PreAcqSC. A caller that wants both empty calls
            ' SetExPreAcqSCNull and SetPreAcqSCNull, preferably inside one BeginEdit/EndEdit so
            ' that listeners see a single row change.
            Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.ExPreAcqSCColumn) = System.Convert.DBNull
        End Sub
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPreAcqSCNull() As Boolean
            Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.PreAcqSCColumn)
        End Function
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPreAcqSCNull()
            ' CancelEdit undoes every column cleared since BeginEdit, not just PreAcqSC.
            ' AcceptChanges on a row with an open edit ends that edit first, so the Proposed
            ' values become Current before they are accepted.
            Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.PreAcqSCColumn) = System.Convert.DBNull
        End Sub
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTestValueNull() As Boolean
            ' DataTable.Select("TestValue IS NULL") and a DataView with that RowFilter read
            ' Current values. While an edit is open on this row, they can disagree with this
            ' method, which sees the Proposed value.
            Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.TestValueColumn)
        End Function
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTestValueNull()
            ' In a DataView sorted ascending on TestValue, DBNull orders before every value. After
            ' this clear the row moves to the top of that view, and a descending sort puts it
            ' last.
            Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.TestValueColumn) = System.Convert.DBNull
        End Sub
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsvaHedgeTagKeyNull() As Boolean
            ' The column is reached through the table field, not by name. Changing the column's
            ' ColumnName at run time does not affect this test, whereas a string lookup such as
            ' row("vaHedgeTagKey") would then fail.
            Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.vaHedgeTagKeyColumn)
        End Function
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetvaHedgeTagKeyNull()
            Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.vaHedgeTagKeyColumn) = System.Convert.DBNull
        End Sub
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsiMultiEvtFlagNull() As Boolean
            ' A null iMultiEvtFlag is a state apart from every stored value, so code that reads
            ' the flag has to branch on this test first. Treating null as some particular value is
            ' the caller's choice, not something the row does.
            Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.iMultiEvtFlagColumn)
        End Function
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetiMultiEvtFlagNull()
            ' ColumnChanged handlers can recognise a clear made here with
            ' Convert.IsDBNull(e.ProposedValue), since DBNull.Value is the value passed in.
            Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.iMultiEvtFlagColumn) = System.Convert.DBNull
        End Sub
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsfPriceMultipleNull() As Boolean
            ' fPriceMultiple and fRefPrice each need their own test before use. A row with
            ' fRefPrice set to 10 and fPriceMultiple null gives False from IsfRefPriceNull and
            ' True here, so any product of the two must check both.
            Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.fPriceMultipleColumn)
        End Function
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetfPriceMultipleNull()
            Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.fPriceMultipleColumn) = System.Convert.DBNull
        End Sub
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsfRefPriceNull() As Boolean
            Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.fRefPriceColumn)
        End Function
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetfRefPriceNull()
            ' After SetfRefPriceNull on an Unchanged row, row(fRefPriceColumn,
            ' DataRowVersion.Original) still returns the earlier price until AcceptChanges runs.
            ' That earlier price is the value RejectChanges would restore.
            Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.fRefPriceColumn) = System.Convert.DBNull
        End Sub
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsiDeltaNull() As Boolean
            Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.iDeltaColumn)
        End Function
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetiDeltaNull()
            ' The write goes through the same row indexer used for ordinary values. A
            ' ColumnChanging handler that rejects a value by throwing stops this clear too, and
            ' the row keeps its earlier iDelta.
            Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.iDeltaColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' KeyInDate and SecKeyInDate are separate columns, so clearing one leaves the other as it
        ''' was.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsKeyInDateNull() As Boolean
            Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.KeyInDateColumn)
        End Function
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetKeyInDateNull()
            ' On an Unchanged row this clear marks the row Modified. If KeyInBy is cleared as
            ' well, both changes share that one Modified state, and a single RejectChanges
            ' restores both.
            Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.KeyInDateColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' KeyInBy and SecKeyInBy are separate columns as well, and each has its own null test.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsKeyInByNull() As Boolean
            Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.KeyInByColumn)
        End Function
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetKeyInByNull()
            Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.KeyInByColumn) = System.Convert.DBNull
        End Sub
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsExpr1Null() As Boolean
            ' Expr1, Expr2 and Expr3 are separate columns; clearing one through its setter leaves
            ' the other two unchanged.
            Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.Expr1Column)
        End Function
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetExpr1Null()
            Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.Expr1Column) = System.Convert.DBNull
        End Sub
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqEqtLinkNull() As Boolean
            ' If qEqtLink serves as the child column of a DataRelation, a DBNull here makes
            ' GetParentRow for that relation return Nothing. A ForeignKeyConstraint also does not
            ' check a null child key against the parent table.
            Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qEqtLinkColumn)
        End Function
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqEqtLinkNull()
            Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qEqtLinkColumn) = System.Convert.DBNull
        End Sub
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqBndLinkNull() As Boolean
            ' qEqtLink, qBndLink, qCshLink and qDerLink are four independent columns. A row may
            ' have any mix of them null, and each test reports on its own column only.
            Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qBndLinkColumn)
        End Function
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqBndLinkNull()
            Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qBndLinkColumn) = System.Convert.DBNull
        End Sub
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqCshLinkNull() As Boolean
            Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qCshLinkColumn)
        End Function
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqCshLinkNull()
            Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qCshLinkColumn) = System.Convert.DBNull
        End Sub
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqDerLinkNull() As Boolean
            Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qDerLinkColumn)
        End Function
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqDerLinkNull()
            Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qDerLinkColumn) = System.Convert.DBNull
        End Sub
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsISINCodeNull() As Boolean
            ' The test answers from in-memory row data alone and makes no database call. Its
            ' result reflects what was loaded or set in the table, not the current state of the
            ' source the table was filled from.
            Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.ISINCodeColumn)
        End Function
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetISINCodeNull()
            Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.ISINCodeColumn) = System.Convert.DBNull
        End Sub
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqAssetClassNull() As Boolean
            Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qAssetClassColumn)
        End Function
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqAssetClassNull()
            Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qAssetClassColumn) = System.Convert.DBNull
        End Sub
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStockNameNull() As Boolean
            Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.StockNameColumn)
        End Function
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStockNameNull()
            ' Clearing StockName raises ColumnChanged with StockNameColumn as e.Column, so one
            ' table-level handler can tell which of the row's columns was cleared.
            Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.StockNameColumn) = System.Convert.DBNull
        End Sub
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDescriptionNull() As Boolean
            Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.DescriptionColumn)
        End Function
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDescriptionNull()
            Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.DescriptionColumn) = System.Convert.DBNull
        End Sub
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsExpr2Null() As Boolean
            Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.Expr2Column)
        End Function
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetExpr2Null()
            Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.Expr2Column) = System.Convert.DBNull
        End Sub
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIssuedSizeNull() As Boolean
            ' DataTable.Compute aggregates skip rows where this returns True. For example,
            ' IssuedSize values 100, DBNull and 50 give Sum 150 and Count 2, so a cleared value
            ' drops out rather than counting as zero.
            Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.IssuedSizeColumn)
        End Function
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIssuedSizeNull()
            Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.IssuedSizeColumn) = System.Convert.DBNull
        End Sub
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqIssuerCodeNull() As Boolean
            Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qIssuerCodeColumn)
        End Function
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqIssuerCodeNull()
            Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qIssuerCodeColumn) = System.Convert.DBNull
        End Sub
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqKLSESectorNull() As Boolean
            Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qKLSESectorColumn)
        End Function
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqKLSESectorNull()
            Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qKLSESectorColumn) = System.Convert.DBNull
        End Sub
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsExpr3Null() As Boolean
            Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.Expr3Column)
        End Function
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetExpr3Null()
            Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.Expr3Column) = System.Convert.DBNull
        End Sub
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqAssetAccTypeNull() As Boolean
            Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qAssetAccTypeColumn)
        End Function
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqAssetAccTypeNull()
            Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qAssetAccTypeColumn) = System.Convert.DBNull
        End Sub
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStockCurrencyNull() As Boolean
            Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.StockCurrencyColumn)
        End Function
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStockCurrencyNull()
            Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.StockCurrencyColumn) = System.Convert.DBNull
        End Sub
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqCountryIDNull() As Boolean
            ' Running this test starts no edit, raises no event and leaves RowState alone. It can
            ' be called any number of times between changes without marking the row Modified.
            Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qCountryIDColumn)
        End Function
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqCountryIDNull()
            Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qCountryIDColumn) = System.Convert.DBNull
        End Sub
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsInactiveNull() As Boolean
            ' A DBNull Inactive is a third answer beside whatever values the column stores. A
            ' RowFilter or Select written as "Inactive = false" leaves out rows for which this
            ' returns True, because a comparison with null does not match.
            Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.InactiveColumn)
        End Function
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetInactiveNull()
            Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.InactiveColumn) = System.Convert.DBNull
        End Sub
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStockCycleNull() As Boolean
            ' StockCycle and CloseCycle are different columns, and clearing one through its setter
            ' never changes the other's null test.
            Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.StockCycleColumn)
        End Function
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStockCycleNull()
            Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.StockCycleColumn) = System.Convert.DBNull
        End Sub
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsLowCostMVNull() As Boolean
            ' Reading LowCostMV with DataRowExtensions.Field(Of T) and a non-nullable T throws
            ' InvalidCastException wherever this returns True. Either this test or a Nullable type
            ' argument is needed first.
            Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.LowCostMVColumn)
        End Function
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetLowCostMVNull()
            Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.LowCostMVColumn) = System.Convert.DBNull
        End Sub
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsListedFlagNull() As Boolean
            Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.ListedFlagColumn)
        End Function
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetListedFlagNull()
            Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.ListedFlagColumn) = System.Convert.DBNull
        End Sub
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIslamicFlagNull() As Boolean
            Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.IslamicFlagColumn)
        End Function
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIslamicFlagNull()
            Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.IslamicFlagColumn) = System.Convert.DBNull
        End Sub
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSecKeyInDateNull() As Boolean
            ' Suppose KeyInDate holds a date and SecKeyInDate is DBNull. IsKeyInDateNull then
            ' returns False and this returns True, and after SetKeyInDateNull both return True.
            Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.SecKeyInDateColumn)
        End Function
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSecKeyInDateNull()
            ' SetSecKeyInDateNull and SetKeyInDateNull can run in either order and leave the same
            ' row data. Each raises its own ColumnChanged event, in the order the calls are made.
            Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.SecKeyInDateColumn) = System.Convert.DBNull
        End Sub
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSecKeyInByNull() As Boolean
            ' After SetKeyInByNull this still answers from SecKeyInBy's own stored value. It
            ' returns True only if SecKeyInBy itself holds DBNull.
            Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.SecKeyInByColumn)
        End Function
        
    End Class
    
End Class
End Namespace
