' Adds paired null helpers to a typed DataSet row: an Is...Null function reports whether the row
' holds DBNull in a column, and a Set...Null sub stores DBNull there, covering the columns from
' CloseCycle to SecKeyInBy. Every member reaches its DataColumn through the row's table field,
' tablespGetMissOutMaturedCshHoldingToGenerateMaturity, so checks and writes use the schema of the
' table that owns this row. Callers test with Is...Null before converting a value and clear a
' column with Set...Null, because DataRow records absence as DBNull, not Nothing. The helpers keep
' no state of their own; all data stays in the DataRow storage.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data


Namespace RenvaNor
Partial Public Class DsProGenBo
    Inherits System.Data.DataSet
    
    Partial Public Class spGetMissOutMaturedCshHoldingToGenerateMaturityRow
        Inherits System.Data.DataRow
        
        ''' <summary>
        ''' DebuggerNonUserCode tells the debugger to treat this member as outside user code, so
        ''' with Just My Code enabled, stepping passes over it; the same attribute pair sits on
        ''' every helper below.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCloseCycleNull() As Boolean
            ' IsNull tests the row's default version for DBNull. A new row left at the column's
            ' default DefaultValue of DBNull, a row filled where the source returned a database
            ' NULL, or a row after SetCloseCycleNull all give True. A stored 0 gives False.
            Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.CloseCycleColumn)
        End Function
        
        ''' <summary>
        ''' Writing through the DataRow indexer raises the table's ColumnChanging and ColumnChanged
        ''' events. For an attached row that was Unchanged, it also moves RowState to Modified, so
        ''' the cleared value shows up in HasChanges and GetChanges.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCloseCycleNull()
            ' Convert.DBNull is the DBNull.Value instance. If the CloseCycle column has
            ' AllowDBNull set to False, storing DBNull breaks that rule and the DataRow raises
            ' NoNullAllowedException.
            Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.CloseCycleColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsLCDNull() As Boolean
            ' Example: with LCD holding 5, this returns False, and after SetLCDNull it returns
            ' True. If 5 was the accepted original value, RejectChanges on the row restores it and
            ' the check returns False again.
            Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.LCDColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetLCDNull()
            ' For a row that was Unchanged before this write, the old LCD value stays readable as
            ' the Original version until AcceptChanges, so an update can still see which value was
            ' removed.
            Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.LCDColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNCDNull() As Boolean
            ' The check takes the DataColumn object rather than a column name, so no name lookup
            ' runs per call. IsNull accepts only a column belonging to this row's table and raises
            ' ArgumentException otherwise.
            Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.NCDColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNCDNull()
            ' Writing to a row in the Deleted state raises DeletedRowInaccessibleException, so a
            ' deleted row cannot be cleared through this sub.
            Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.NCDColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBndCalc_cNull() As Boolean
            ' Check this before converting the BndCalc_c value with CType or DirectCast to a value
            ' type. DBNull cannot convert to types such as Decimal or Integer and raises
            ' InvalidCastException instead of giving 0.
            Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.BndCalc_cColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBndCalc_cNull()
            ' Inside a BeginEdit block, this write goes to the Proposed version. IsBndCalc_cNull
            ' reads the default version, which is Proposed during the edit, so it returns True at
            ' once, and CancelEdit discards the write.
            Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.BndCalc_cColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsExFaceValueNull() As Boolean
            ' Only DBNull counts as null here, so an ExFaceValue stored as 0 returns False and
            ' remains a real value in any arithmetic the caller performs.
            Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.ExFaceValueColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetExFaceValueNull()
            ' The DataRow indexer can reject this write with ReadOnlyException when the
            ' ExFaceValue column is marked ReadOnly, so the clear does not happen in that case.
            Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.ExFaceValueColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsExPreAcqNull() As Boolean
            ' ExPreAcq and ExPreAcqSC are separate columns with separate checks. A null in one
            ' says nothing about the other, so each must be tested before it is read.
            Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.ExPreAcqColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetExPreAcqNull()
            ' Each Set...Null call is its own column write, so clearing ExPreAcq and ExPreAcqSC
            ' one after the other raises ColumnChanged twice. Wrapping both in BeginEdit and
            ' EndEdit makes RowChanged fire once, at EndEdit, instead of once per write.
            Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.ExPreAcqColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsExPreAcqSCNull() As Boolean
            ' This check reads only the default version. It cannot tell whether ExPreAcqSC was
            ' null originally or was cleared later; that needs IsNull with
            ' DataRowVersion.Original.
            Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.ExPreAcqSCColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetExPreAcqSCNull()
            ' This setter writes exactly one column, so clearing ExPreAcqSC leaves ExPreAcq and
            ' PreAcqSC as they were.
            Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.ExPreAcqSCColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPreAcqSCNull() As Boolean
            ' PreAcqSC is a different column from ExPreAcqSC above, with its own null state, so
            ' clearing one never changes the result of the other's check.
            Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.PreAcqSCColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPreAcqSCNull()
            ' After this call, the row indexer returns DBNull.Value for PreAcqSC, so code that
            ' tests the raw value with IsDBNull or TypeOf ... Is DBNull agrees with
            ' IsPreAcqSCNull.
            Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.PreAcqSCColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTestValueNull() As Boolean
            ' A row filled from a query where TestValue came back as a database NULL reports True
            ' here, because DataAdapter Fill stores database NULLs as DBNull.
            Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.TestValueColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTestValueNull()
            ' DataRow writes are not synchronized, so calling this while another thread reads the
            ' same table needs locking outside the row.
            Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.TestValueColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsvaHedgeTagKeyNull() As Boolean
            ' Testing here first separates a row with no vaHedgeTagKey from one holding an
            ' ordinary key. Comparing DBNull.Value with a real key through Equals only yields
            ' False, which hides that difference.
            Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.vaHedgeTagKeyColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetvaHedgeTagKeyNull()
            ' After clearing, vaHedgeTagKey reads back as DBNull.Value. On an attached row that
            ' was Unchanged, the earlier key remains in the Original version until AcceptChanges
            ' or RejectChanges.
            Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.vaHedgeTagKeyColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsiMultiEvtFlagNull() As Boolean
            ' iMultiEvtFlag can be null or hold a stored value. A stored 0 or False is a real
            ' value and returns False here, so a True result means unset, not a false flag.
            Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.iMultiEvtFlagColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetiMultiEvtFlagNull()
            Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.iMultiEvtFlagColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsfPriceMultipleNull() As Boolean
            ' Converting a DBNull fPriceMultiple to a numeric type raises InvalidCastException
            ' rather than yielding 0 or 1, so any multiplication with this column needs this check
            ' first.
            Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.fPriceMultipleColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetfPriceMultipleNull()
            Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.fPriceMultipleColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsfRefPriceNull() As Boolean
            ' Example: fRefPrice stored as 0 returns False, so 0 times any quantity gives 0. After
            ' SetfRefPriceNull it returns True and there is no numeric value to multiply.
            Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.fRefPriceColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetfRefPriceNull()
            Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.fRefPriceColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsiDeltaNull() As Boolean
            Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.iDeltaColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetiDeltaNull()
            ' On a detached row, one created by NewRow and not yet added, this stores DBNull
            ' without entering any table's change tracking. The row then enters as Added with
            ' iDelta already null.
            Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.iDeltaColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsKeyInDateNull() As Boolean
            ' Only DBNull makes this return True. A sentinel such as 0 or a minimum date stored in
            ' KeyInDate still returns False.
            Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.KeyInDateColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetKeyInDateNull()
            Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.KeyInDateColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsKeyInByNull() As Boolean
            ' KeyInBy has its own null state, independent of KeyInDate, so a row can hold one
            ' without the other and each needs its own check.
            Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.KeyInByColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetKeyInByNull()
            Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.KeyInByColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsExpr1Null() As Boolean
            ' Expr1, Expr2 and Expr3 are separate columns, each with its own helper pair, and a
            ' null in one implies nothing about the others.
            Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.Expr1Column)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetExpr1Null()
            Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.Expr1Column) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqEqtLinkNull() As Boolean
            ' The four link columns qEqtLink, qBndLink, qCshLink and qDerLink are checked one at a
            ' time. No member here tests them together, so code that needs to know whether any
            ' link is set calls each check.
            Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qEqtLinkColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqEqtLinkNull()
            ' Clearing qEqtLink leaves the other three link columns as they were; each setter
            ' touches a single column.
            Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qEqtLinkColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqBndLinkNull() As Boolean
            Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qBndLinkColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqBndLinkNull()
            Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qBndLinkColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqCshLinkNull() As Boolean
            Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qCshLinkColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqCshLinkNull()
            Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qCshLinkColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqDerLinkNull() As Boolean
            ' Example: a row with qDerLink filled and the other three links null returns False
            ' here, and True from IsqEqtLinkNull, IsqBndLinkNull and IsqCshLinkNull.
            Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qDerLinkColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqDerLinkNull()
            Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qDerLinkColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsISINCodeNull() As Boolean
            ' A null ISINCode returns True, and any stored string returns False, so a length or
            ' format test on the value belongs after this check.
            Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.ISINCodeColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetISINCodeNull()
            Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.ISINCodeColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqAssetClassNull() As Boolean
            ' A True result means no qAssetClass value is stored in this row. Any grouping by
            ' qAssetClass needs a separate bucket for such rows, because DBNull equals no stored
            ' value.
            Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qAssetClassColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqAssetClassNull()
            Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qAssetClassColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStockNameNull() As Boolean
            ' StockName and Description are tested separately, and a null in either returns True
            ' only from its own check.
            Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.StockNameColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStockNameNull()
            Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.StockNameColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDescriptionNull() As Boolean
            Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.DescriptionColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDescriptionNull()
            Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.DescriptionColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsExpr2Null() As Boolean
            Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.Expr2Column)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetExpr2Null()
            Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.Expr2Column) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIssuedSizeNull() As Boolean
            ' Converting a DBNull IssuedSize raises InvalidCastException, so a sum over many rows
            ' has to skip rows where this returns True.
            Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.IssuedSizeColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIssuedSizeNull()
            Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.IssuedSizeColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqIssuerCodeNull() As Boolean
            Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qIssuerCodeColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqIssuerCodeNull()
            Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qIssuerCodeColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqKLSESectorNull() As Boolean
            Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qKLSESectorColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqKLSESectorNull()
            Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qKLSESectorColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsExpr3Null() As Boolean
            Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.Expr3Column)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetExpr3Null()
            Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.Expr3Column) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqAssetAccTypeNull() As Boolean
            Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qAssetAccTypeColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqAssetAccTypeNull()
            Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qAssetAccTypeColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStockCurrencyNull() As Boolean
            ' StockCurrency and qCountryID are independent columns, so a row can carry a currency
            ' with a null country, or the reverse.
            Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.StockCurrencyColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStockCurrencyNull()
            Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.StockCurrencyColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqCountryIDNull() As Boolean
            Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qCountryIDColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqCountryIDNull()
            Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qCountryIDColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsInactiveNull() As Boolean
            ' A stored False in Inactive returns False here. A True result therefore means the
            ' column was never set or was cleared, which is not the same state as a stored False.
            Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.InactiveColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetInactiveNull()
            Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.InactiveColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStockCycleNull() As Boolean
            ' StockCycle is separate from CloseCycle at the top, and each has its own null state
            ' and helper pair.
            Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.StockCycleColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStockCycleNull()
            Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.StockCycleColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsLowCostMVNull() As Boolean
            ' Check LowCostMV before converting it to a numeric type, because CType on a DBNull
            ' value raises InvalidCastException rather than giving 0.
            Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.LowCostMVColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetLowCostMVNull()
            Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.LowCostMVColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsListedFlagNull() As Boolean
            ' Example: ListedFlag stored as False and IslamicFlag never set give False from
            ' IsListedFlagNull and True from IsIslamicFlagNull.
            Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.ListedFlagColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetListedFlagNull()
            Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.ListedFlagColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIslamicFlagNull() As Boolean
            Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.IslamicFlagColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIslamicFlagNull()
            Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.IslamicFlagColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSecKeyInDateNull() As Boolean
            ' SecKeyInDate and SecKeyInBy sit beside KeyInDate and KeyInBy but are separate
            ' columns, so clearing the first pair leaves these untouched.
            Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.SecKeyInDateColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSecKeyInDateNull()
            Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.SecKeyInDateColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSecKeyInByNull() As Boolean
            ' On a row in the Deleted state, the default version holds no current values. This
            ' check, like the others, then raises DeletedRowInaccessibleException instead of
            ' returning a result.
            Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.SecKeyInByColumn)
        End Function
        
    End Class
    
End Class
End Namespace
