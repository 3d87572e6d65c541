' Gives callers of the spRptPriceStandee row type a way to test and to clear each of its columns
' as a database null. Every Is…Null function passes the matching DataColumn to DataRow.IsNull.
' That column comes from the row's tablespRptPriceStandee table reference. Every Set…Null sub
' writes Convert.DBNull into the same column through the row indexer. The two halves share only
' that table reference and the row's own storage, so a Set…Null followed by its matching Is…Null
' returns True unless the assignment throws. No call order is required, but each assignment is an
' ordinary DataRow edit, with its events, row-state change and constraint checks.
Imports System.Windows.Forms
Imports System.Xml.Serialization
Imports System.Data.SqlTypes


Namespace RS_JALVIVIK
Partial Public Class DsProGenUp
    Inherits Global.System.Data.DataSet

    Partial Public Class spRptPriceStandeeRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Returns True when BondLoc holds DBNull in the row's default version, so a caller can
        ''' branch on a missing value without reading the column. The DebuggerNonUserCode attribute
        ''' makes the debugger step over this helper when only user code is being debugged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsBondLocNull() As Boolean
            ' DataRow.IsNull looks the column up by object, not by name, so the column must belong
            ' to this row's table; a column from another table raises an ArgumentException.
            Return Me.IsNull(Me.tablespRptPriceStandee.BondLocColumn)
        End Function

        ''' <summary>
        ''' Clears BondLoc to a database null. Afterwards IsBondLocNull returns True for this row,
        ''' while other rows of the same table keep their own BondLoc values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetBondLocNull()
            ' Convert.DBNull is the same singleton as DBNull.Value, so the row stores the standard
            ' null marker that IsNull recognises; a column whose AllowDBNull is False rejects it
            ' with a NoNullAllowedException.
            Me(Me.tablespRptPriceStandee.BondLocColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Reports whether BondFXN is DBNull. On a row that is deleted and not yet accepted, the
        ''' default version cannot be read, so this throws a DeletedRowInaccessibleException rather
        ''' than returning False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsBondFXNNull() As Boolean
            Return Me.IsNull(Me.tablespRptPriceStandee.BondFXNColumn)
        End Function

        ''' <summary>
        ''' Marks BondFXN as null. Because the write goes through the DataRow indexer, the table
        ''' raises ColumnChanging and ColumnChanged for BondFXN before this sub returns, so handlers
        ''' on those events run inside the call.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetBondFXNNull()
            Me(Me.tablespRptPriceStandee.BondFXNColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Tests Trusts for DBNull. A zero stored in Trusts is a real value, so a row holding 0
        ''' gives False here, while a row cleared by SetTrustsNull gives True.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsTrustsNull() As Boolean
            Return Me.IsNull(Me.tablespRptPriceStandee.TrustsColumn)
        End Function

        ''' <summary>
        ''' Writes DBNull into Trusts. If the row was Unchanged, the edit moves its RowState to
        ''' Modified, so GetChanges will include this row afterwards.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetTrustsNull()
            Me(Me.tablespRptPriceStandee.TrustsColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Returns whether Repo is currently DBNull, reading the same DataColumn object that
        ''' SetRepoNull writes to, so the pair stays consistent.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsRepoNull() As Boolean
            Return Me.IsNull(Me.tablespRptPriceStandee.RepoColumn)
        End Function

        ''' <summary>
        ''' Sets Repo to DBNull. Inside a BeginEdit block the null goes only into the proposed
        ''' version: CancelEdit brings back the earlier Repo value, and EndEdit makes the null
        ''' current.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetRepoNull()
            Me(Me.tablespRptPriceStandee.RepoColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Checks DevMV for DBNull. During an open BeginEdit the default version read here is the
        ''' proposed one, so a SetDevMVNull made in the same edit already shows as True.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsDevMVNull() As Boolean
            Return Me.IsNull(Me.tablespRptPriceStandee.DevMVColumn)
        End Function

        ''' <summary>
        ''' Clears DevMV. Calling RejectChanges on the row afterwards restores the value DevMV had
        ''' at the last AcceptChanges, which undoes this null.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetDevMVNull()
            Me(Me.tablespRptPriceStandee.DevMVColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Returns True when OthersMV has no value in the row's default version; OthersMV is
        ''' checked apart from the Others column further down.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsOthersMVNull() As Boolean
            Return Me.IsNull(Me.tablespRptPriceStandee.OthersMVColumn)
        End Function

        ''' <summary>
        ''' Stores DBNull in OthersMV. A column marked ReadOnly, or one computed from an Expression,
        ''' refuses the write and throws instead of being cleared.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetOthersMVNull()
            Me(Me.tablespRptPriceStandee.OthersMVColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Tests Cash for DBNull. A row with Cash = 0 yields False; only an explicit null yields
        ''' True, such as one written by SetCashNull or filled from a NULL database field.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsCashNull() As Boolean
            Return Me.IsNull(Me.tablespRptPriceStandee.CashColumn)
        End Function

        ''' <summary>
        ''' Sets Cash to DBNull through the row indexer. The change is visible at once to IsCashNull
        ''' and to any DataView over the table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetCashNull()
            Me(Me.tablespRptPriceStandee.CashColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Reports whether CashFX is DBNull, independently of Cash: clearing one of the two leaves
        ''' the other's result unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsCashFXNull() As Boolean
            Return Me.IsNull(Me.tablespRptPriceStandee.CashFXColumn)
        End Function

        ''' <summary>
        ''' Nulls CashFX only; Cash and the row's other columns keep their values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetCashFXNull()
            Me(Me.tablespRptPriceStandee.CashFXColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Returns whether TradeDebtor holds DBNull in the row's default version.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsTradeDebtorNull() As Boolean
            ' tablespRptPriceStandee is the row's reference to its typed owning table, and
            ' TradeDebtorColumn supplies the DataColumn object that IsNull needs.
            Return Me.IsNull(Me.tablespRptPriceStandee.TradeDebtorColumn)
        End Function

        ''' <summary>
        ''' Writes DBNull into TradeDebtor. The write raises the same column-change events and
        ''' row-state change as any other assignment to this column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetTradeDebtorNull()
            Me(Me.tablespRptPriceStandee.TradeDebtorColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Tests TradeCreditor for DBNull, reading the column that SetTradeCreditorNull clears.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsTradeCreditorNull() As Boolean
            Return Me.IsNull(Me.tablespRptPriceStandee.TradeCreditorColumn)
        End Function

        ''' <summary>
        ''' Clears TradeCreditor. Calling it twice stores DBNull again, and IsTradeCreditorNull
        ''' still returns True.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetTradeCreditorNull()
            Me(Me.tablespRptPriceStandee.TradeCreditorColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Checks MngtDebtor for DBNull in the row's default version.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsMngtDebtorNull() As Boolean
            Return Me.IsNull(Me.tablespRptPriceStandee.MngtDebtorColumn)
        End Function

        ''' <summary>
        ''' Sets MngtDebtor to DBNull, so the row reports the column as missing until a real value
        ''' is written into it again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetMngtDebtorNull()
            Me(Me.tablespRptPriceStandee.MngtDebtorColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Returns True when MngtCreditor is DBNull. The answer is read from the row's storage on
        ''' each call, so it reflects the latest assignment.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsMngtCreditorNull() As Boolean
            Return Me.IsNull(Me.tablespRptPriceStandee.MngtCreditorColumn)
        End Function

        ''' <summary>
        ''' Clears MngtCreditor. After AcceptChanges the null also becomes the row's original value,
        ''' so RejectChanges no longer brings the old number back.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetMngtCreditorNull()
            Me(Me.tablespRptPriceStandee.MngtCreditorColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Tests DivAccrual for DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsDivAccrualNull() As Boolean
            Return Me.IsNull(Me.tablespRptPriceStandee.DivAccrualColumn)
        End Function

        ''' <summary>
        ''' Writes DBNull into DivAccrual through the indexer overload keyed by DataColumn, so no
        ''' lookup by column name is made.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetDivAccrualNull()
            Me(Me.tablespRptPriceStandee.DivAccrualColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Reports whether DivTaxRec is DBNull in the row's default version.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsDivTaxRecNull() As Boolean
            Return Me.IsNull(Me.tablespRptPriceStandee.DivTaxRecColumn)
        End Function

        ''' <summary>
        ''' Nulls DivTaxRec, leaving every other column of this row untouched.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetDivTaxRecNull()
            Me(Me.tablespRptPriceStandee.DivTaxRecColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Returns whether OthDebtor is DBNull. For example, a row holding 125.5 gives False; after
        ''' SetOthDebtorNull it gives True; writing 125.5 back into the column gives False again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsOthDebtorNull() As Boolean
            Return Me.IsNull(Me.tablespRptPriceStandee.OthDebtorColumn)
        End Function

        ''' <summary>
        ''' Sets OthDebtor to DBNull. If the row is later saved through a data adapter, this DBNull
        ''' is passed as a NULL parameter value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetOthDebtorNull()
            Me(Me.tablespRptPriceStandee.OthDebtorColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Tests OthCreditor for DBNull, separately from OthDebtor.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsOthCreditorNull() As Boolean
            Return Me.IsNull(Me.tablespRptPriceStandee.OthCreditorColumn)
        End Function

        ''' <summary>
        ''' Clears OthCreditor for this row only.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetOthCreditorNull()
            Me(Me.tablespRptPriceStandee.OthCreditorColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Reports whether ProTax is DBNull; a row newly created and not yet given a ProTax value
        ''' reads as null here unless the column has a non-null default.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsProTaxNull() As Boolean
            Return Me.IsNull(Me.tablespRptPriceStandee.ProTaxColumn)
        End Function

        ''' <summary>
        ''' Sets ProTax to DBNull through the row indexer.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetProTaxNull()
            Me(Me.tablespRptPriceStandee.ProTaxColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Checks ProDefTax for DBNull; it is a different column from ProTax, and each keeps its
        ''' own null state.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsProDefTaxNull() As Boolean
            Return Me.IsNull(Me.tablespRptPriceStandee.ProDefTaxColumn)
        End Function

        ''' <summary>
        ''' Clears ProDefTax. The change is subject to the table's constraints and column settings
        ''' like any other write.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetProDefTaxNull()
            Me(Me.tablespRptPriceStandee.ProDefTaxColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Returns True when ProDistri holds DBNull in the row's default version.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsProDistriNull() As Boolean
            Return Me.IsNull(Me.tablespRptPriceStandee.ProDistriColumn)
        End Function

        ''' <summary>
        ''' Writes DBNull into ProDistri, raising the table's column-change events for it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetProDistriNull()
            Me(Me.tablespRptPriceStandee.ProDistriColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Tests the Others column; this is distinct from OthersMV, so clearing OthersMV does not
        ''' make this return True.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsOthersNull() As Boolean
            Return Me.IsNull(Me.tablespRptPriceStandee.OthersColumn)
        End Function

        ''' <summary>
        ''' Nulls Others without touching OthersMV or any other column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetOthersNull()
            Me(Me.tablespRptPriceStandee.OthersColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Reports whether SumCF is DBNull. Being null is not the same as 0: a row with SumCF = 0
        ''' returns False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsSumCFNull() As Boolean
            Return Me.IsNull(Me.tablespRptPriceStandee.SumCFColumn)
        End Function

        ''' <summary>
        ''' Sets SumCF to DBNull; a ReadOnly or expression-based SumCF column would throw rather
        ''' than accept it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetSumCFNull()
            Me(Me.tablespRptPriceStandee.SumCFColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Tests MngFeeBF for DBNull, apart from the MngFee column checked further down.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsMngFeeBFNull() As Boolean
            Return Me.IsNull(Me.tablespRptPriceStandee.MngFeeBFColumn)
        End Function

        ''' <summary>
        ''' Clears MngFeeBF only; MngFee keeps its value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetMngFeeBFNull()
            Me(Me.tablespRptPriceStandee.MngFeeBFColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Returns whether MngRebateBF is DBNull in the row's default version.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsMngRebateBFNull() As Boolean
            Return Me.IsNull(Me.tablespRptPriceStandee.MngRebateBFColumn)
        End Function

        ''' <summary>
        ''' Writes DBNull into MngRebateBF; if the row was Unchanged, its RowState becomes Modified.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetMngRebateBFNull()
            Me(Me.tablespRptPriceStandee.MngRebateBFColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Checks TrusteeFeeBF for DBNull; it is a separate column from TrusteeFee1.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsTrusteeFeeBFNull() As Boolean
            Return Me.IsNull(Me.tablespRptPriceStandee.TrusteeFeeBFColumn)
        End Function

        ''' <summary>
        ''' Clears TrusteeFeeBF through the row indexer.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetTrusteeFeeBFNull()
            Me(Me.tablespRptPriceStandee.TrusteeFeeBFColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Reports whether AuditorFeeBF is DBNull, independently of AuditorFee.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsAuditorFeeBFNull() As Boolean
            Return Me.IsNull(Me.tablespRptPriceStandee.AuditorFeeBFColumn)
        End Function

        ''' <summary>
        ''' Sets AuditorFeeBF to DBNull for this row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetAuditorFeeBFNull()
            Me(Me.tablespRptPriceStandee.AuditorFeeBFColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Tests CustodianFeeBF for DBNull in the row's default version.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsCustodianFeeBFNull() As Boolean
            Return Me.IsNull(Me.tablespRptPriceStandee.CustodianFeeBFColumn)
        End Function

        ''' <summary>
        ''' Nulls CustodianFeeBF. Inside BeginEdit the null stays proposed until EndEdit or is
        ''' dropped by CancelEdit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetCustodianFeeBFNull()
            Me(Me.tablespRptPriceStandee.CustodianFeeBFColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Returns True when BrokerageFeeBF is DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsBrokerageFeeBFNull() As Boolean
            Return Me.IsNull(Me.tablespRptPriceStandee.BrokerageFeeBFColumn)
        End Function

        ''' <summary>
        ''' Writes DBNull into BrokerageFeeBF, leaving BrokerageFee as it was.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetBrokerageFeeBFNull()
            Me(Me.tablespRptPriceStandee.BrokerageFeeBFColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Checks MngFee for DBNull; MngFeeBF and MngFeeRate each have their own separate check.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsMngFeeNull() As Boolean
            Return Me.IsNull(Me.tablespRptPriceStandee.MngFeeColumn)
        End Function

        ''' <summary>
        ''' Clears MngFee; IsMngFeeNull returns True immediately afterwards.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetMngFeeNull()
            Me(Me.tablespRptPriceStandee.MngFeeColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Reports whether MngRebate is DBNull, independently of MngRebateBF.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsMngRebateNull() As Boolean
            Return Me.IsNull(Me.tablespRptPriceStandee.MngRebateColumn)
        End Function

        ''' <summary>
        ''' Sets MngRebate to DBNull through the DataRow indexer.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetMngRebateNull()
            Me(Me.tablespRptPriceStandee.MngRebateColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Tests TrusteeFee1 for DBNull in the row's default version.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsTrusteeFee1Null() As Boolean
            Return Me.IsNull(Me.tablespRptPriceStandee.TrusteeFee1Column)
        End Function

        ''' <summary>
        ''' Clears TrusteeFee1; ColumnChanging handlers see DBNull as the proposed value before it
        ''' is stored.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetTrusteeFee1Null()
            Me(Me.tablespRptPriceStandee.TrusteeFee1Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Returns whether AuditorFee is DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsAuditorFeeNull() As Boolean
            Return Me.IsNull(Me.tablespRptPriceStandee.AuditorFeeColumn)
        End Function

        ''' <summary>
        ''' Writes DBNull into AuditorFee; RejectChanges restores the last accepted value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetAuditorFeeNull()
            Me(Me.tablespRptPriceStandee.AuditorFeeColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Checks CustodianFee for DBNull, separately from CustodianFeeBF.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsCustodianFeeNull() As Boolean
            Return Me.IsNull(Me.tablespRptPriceStandee.CustodianFeeColumn)
        End Function

        ''' <summary>
        ''' Nulls CustodianFee for this row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetCustodianFeeNull()
            Me(Me.tablespRptPriceStandee.CustodianFeeColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Tests BrokerageFee for DBNull in the row's default version.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsBrokerageFeeNull() As Boolean
            Return Me.IsNull(Me.tablespRptPriceStandee.BrokerageFeeColumn)
        End Function

        ''' <summary>
        ''' Sets BrokerageFee to DBNull, which marks an Unchanged row as Modified.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetBrokerageFeeNull()
            Me(Me.tablespRptPriceStandee.BrokerageFeeColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Reports whether TaxAllowExp holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsTaxAllowExpNull() As Boolean
            Return Me.IsNull(Me.tablespRptPriceStandee.TaxAllowExpColumn)
        End Function

        ''' <summary>
        ''' Clears TaxAllowExp through the row indexer.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetTaxAllowExpNull()
            Me(Me.tablespRptPriceStandee.TaxAllowExpColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Returns True when TaxGrossIncomeChrg is DBNull in the row's default version.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsTaxGrossIncomeChrgNull() As Boolean
            Return Me.IsNull(Me.tablespRptPriceStandee.TaxGrossIncomeChrgColumn)
        End Function

        ''' <summary>
        ''' Writes DBNull into TaxGrossIncomeChrg, raising ColumnChanging and ColumnChanged for it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetTaxGrossIncomeChrgNull()
            Me(Me.tablespRptPriceStandee.TaxGrossIncomeChrgColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Tests TaxAggregrateGrossInc for DBNull; the column name is spelled exactly as the table
        ''' defines it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsTaxAggregrateGrossIncNull() As Boolean
            Return Me.IsNull(Me.tablespRptPriceStandee.TaxAggregrateGrossIncColumn)
        End Function

        ''' <summary>
        ''' Clears TaxAggregrateGrossInc for this row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetTaxAggregrateGrossIncNull()
            Me(Me.tablespRptPriceStandee.TaxAggregrateGrossIncColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Checks TaxInc for DBNull, independently of TaxIncToday.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsTaxIncNull() As Boolean
            Return Me.IsNull(Me.tablespRptPriceStandee.TaxIncColumn)
        End Function

        ''' <summary>
        ''' Sets TaxInc to DBNull while leaving TaxIncToday unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetTaxIncNull()
            Me(Me.tablespRptPriceStandee.TaxIncColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Reports whether TaxIncToday is DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsTaxIncTodayNull() As Boolean
            Return Me.IsNull(Me.tablespRptPriceStandee.TaxIncTodayColumn)
        End Function

        ''' <summary>
        ''' Nulls TaxIncToday through the DataRow indexer.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetTaxIncTodayNull()
            Me(Me.tablespRptPriceStandee.TaxIncTodayColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Tests TaxDefToday for DBNull in the row's default version.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsTaxDefTodayNull() As Boolean
            Return Me.IsNull(Me.tablespRptPriceStandee.TaxDefTodayColumn)
        End Function

        ''' <summary>
        ''' Writes DBNull into TaxDefToday; a NoNullAllowedException follows if the column does not
        ''' allow nulls.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetTaxDefTodayNull()
            Me(Me.tablespRptPriceStandee.TaxDefTodayColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Returns whether FXDivDebtors is DBNull, separately from FXDebtors.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsFXDivDebtorsNull() As Boolean
            Return Me.IsNull(Me.tablespRptPriceStandee.FXDivDebtorsColumn)
        End Function

        ''' <summary>
        ''' Clears FXDivDebtors only.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetFXDivDebtorsNull()
            Me(Me.tablespRptPriceStandee.FXDivDebtorsColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Checks FXDebtors for DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsFXDebtorsNull() As Boolean
            Return Me.IsNull(Me.tablespRptPriceStandee.FXDebtorsColumn)
        End Function

        ''' <summary>
        ''' Sets FXDebtors to DBNull, so IsFXDebtorsNull then returns True.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetFXDebtorsNull()
            Me(Me.tablespRptPriceStandee.FXDebtorsColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Reports whether FXCreditors is DBNull in the row's default version.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsFXCreditorsNull() As Boolean
            Return Me.IsNull(Me.tablespRptPriceStandee.FXCreditorsColumn)
        End Function

        ''' <summary>
        ''' Clears FXCreditors through the row indexer, with the usual column-change events.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetFXCreditorsNull()
            Me(Me.tablespRptPriceStandee.FXCreditorsColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Tests TaxRate for DBNull. A rate of 0 is a stored value and gives False; only DBNull
        ''' gives True.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsTaxRateNull() As Boolean
            Return Me.IsNull(Me.tablespRptPriceStandee.TaxRateColumn)
        End Function

        ''' <summary>
        ''' Writes DBNull into TaxRate for this row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetTaxRateNull()
            Me(Me.tablespRptPriceStandee.TaxRateColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Returns whether MngFeeRate is DBNull, independently of MngFee; on a deleted row it
        ''' throws instead of answering.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsMngFeeRateNull() As Boolean
            ' The column object is taken from the owning table on every call, so this check and
            ' any write to MngFeeRate act on the same storage.
            Return Me.IsNull(Me.tablespRptPriceStandee.MngFeeRateColumn)
        End Function

    End Class

End Class
End Namespace
