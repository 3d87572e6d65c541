' Gives a SELDALIX_MstClient2 row a pair of null helpers per column: an IsXNull function that asks
' DataRow.IsNull whether the cell holds DBNull, and a SetXNull sub that stores Convert.DBNull in
' that cell through the row's column indexer. Both halves of a pair reach the same DataColumn
' through the tableSELDALIX_MstClient2 field, so a Set call changes what the matching Is call
' reports for this row. The helpers keep no state of their own beyond the row's values, and they
' can be called in any order. While BeginEdit is open, both halves work on the proposed version
' until EndEdit or CancelEdit. Option Strict Off allows late binding and implicit narrowing
' conversions in this file.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Namespace RS_UtilityService
    
    Partial Public Class DsProGenFo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class SELDALIX_MstClient2Row
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Reports whether AuthDate holds DBNull. DataRow.IsNull reads the row's default
            ''' version, which is the proposed value while an edit is open and the current value
            ''' otherwise. So after BeginEdit followed by SetAuthDateNull, this already returns True
            ''' before EndEdit.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsAuthDateNull() As Boolean
                ' Passing the DataColumn object instead of the column name spares a lookup in the
                ' table's Columns collection on each call.
                Return Me.IsNull(Me.tableSELDALIX_MstClient2.AuthDateColumn)
            End Function
            
            ''' <summary>
            ''' Marks AuthDate as missing by writing DBNull; Convert.DBNull is the same object as
            ''' DBNull.Value, which is what IsAuthDateNull detects.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetAuthDateNull()
                ' The indexer write raises the table's ColumnChanging and ColumnChanged events.
                ' Outside an explicit edit it commits at once, turning an Unchanged row into a
                ' Modified one, while an Added row stays Added.
                Me(Me.tableSELDALIX_MstClient2.AuthDateColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' DebuggerNonUserCode makes the debugger step over this helper. A cell holding
            ''' DateTime.MinValue or any real date gives False, because the test is for DBNull and
            ''' not for an empty-looking value.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsPaidupDateNull() As Boolean
                ' Nothing is cached, so two calls with a write in between can give different
                ' answers.
                Return Me.IsNull(Me.tableSELDALIX_MstClient2.PaidupDateColumn)
            End Function
            
            ''' <summary>
            ''' Clears PaidupDate alone; AuthDate, RetainDate and the row's other cells keep what
            ''' they held, so clearing several columns takes one Set call per column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetPaidupDateNull()
                ' If PaidupDateColumn has AllowDBNull set to False, the row rejects this write
                ' with NoNullAllowedException instead of storing DBNull.
                Me(Me.tableSELDALIX_MstClient2.PaidupDateColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' On a row that has been Deleted there is no current record behind the default
            ''' version, so DataRow.IsNull throws DeletedRowInaccessibleException rather than
            ''' answering.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsRetainDateNull() As Boolean
                Return Me.IsNull(Me.tableSELDALIX_MstClient2.RetainDateColumn)
            End Function
            
            ''' <summary>
            ''' Inside BeginEdit this write lands on the proposed version: CancelEdit brings the
            ''' earlier RetainDate value back, while EndEdit keeps DBNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetRetainDateNull()
                Me(Me.tableSELDALIX_MstClient2.RetainDateColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' A row made by NewRow with ECOSID never assigned carries the column's DefaultValue,
            ''' which is DBNull unless the column sets another default, so this returns True for it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsECOSIDNull() As Boolean
                Return Me.IsNull(Me.tableSELDALIX_MstClient2.ECOSIDColumn)
            End Function
            
            ''' <summary>
            ''' A ReadOnly ECOSID column makes the DataRow refuse this write with ReadOnlyException;
            ''' otherwise the cell takes DBNull and keeps it until another value is assigned.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetECOSIDNull()
                Me(Me.tableSELDALIX_MstClient2.ECOSIDColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' A false, zero or empty value in ECOSLmtChk is not null and gives False here, so a
            ''' caller that needs a fallback for a missing value tests this before reading the cell.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsECOSLmtChkNull() As Boolean
                Return Me.IsNull(Me.tableSELDALIX_MstClient2.ECOSLmtChkColumn)
            End Function
            
            ''' <summary>
            ''' Calling this when ECOSLmtChk is already DBNull writes the same marker again; the
            ''' cell ends as DBNull either way.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetECOSLmtChkNull()
                Me(Me.tableSELDALIX_MstClient2.ECOSLmtChkColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' The answer concerns this row's own record; other rows of tableSELDALIX_MstClient2
            ''' may hold values in ECOSShChk at the same time.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsECOSShChkNull() As Boolean
                Return Me.IsNull(Me.tableSELDALIX_MstClient2.ECOSShChkColumn)
            End Function
            
            ''' <summary>
            ''' After this call, IsECOSShChkNull returns True until another write puts a value back
            ''' into ECOSShChk or an open edit is cancelled.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetECOSShChkNull()
                Me(Me.tableSELDALIX_MstClient2.ECOSShChkColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Only the default version is checked, not the Original one. If ECOSTrd had a value at
            ''' the last AcceptChanges and was cleared since, this returns True while the Original
            ''' value is still non-null.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsECOSTrdNull() As Boolean
                Return Me.IsNull(Me.tableSELDALIX_MstClient2.ECOSTrdColumn)
            End Function
            
            ''' <summary>
            ''' RejectChanges restores the Original ECOSTrd value after this write, as long as
            ''' AcceptChanges has not been called in between.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetECOSTrdNull()
                Me(Me.tableSELDALIX_MstClient2.ECOSTrdColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' When rows are filled by a data adapter, a database NULL in LiveQuote arrives as
            ''' DBNull, which is what this test detects.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsLiveQuoteNull() As Boolean
                Return Me.IsNull(Me.tableSELDALIX_MstClient2.LiveQuoteColumn)
            End Function
            
            ''' <summary>
            ''' Storing DBNull rather than an empty string or zero is what a data adapter sends as a
            ''' database NULL when the changed row is saved.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetLiveQuoteNull()
                Me(Me.tableSELDALIX_MstClient2.LiveQuoteColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Lets a caller tell an Active cell with no value apart from one holding a false or
            ''' zero value, which IsNull reports as not null.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsActiveNull() As Boolean
                Return Me.IsNull(Me.tableSELDALIX_MstClient2.ActiveColumn)
            End Function
            
            ''' <summary>
            ''' The target column is fixed by ActiveColumn, so the sub takes no argument and each
            ''' call hits the same cell of this row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetActiveNull()
                Me(Me.tableSELDALIX_MstClient2.ActiveColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Worked sequence: after BeginEdit then SetDormantNull, this gives True from the
            ''' proposed record; after CancelEdit it again reflects the Dormant value from before
            ''' BeginEdit.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsDormantNull() As Boolean
                Return Me.IsNull(Me.tableSELDALIX_MstClient2.DormantColumn)
            End Function
            
            ''' <summary>
            ''' Without an explicit BeginEdit, the DataRow opens and ends its own edit around this
            ''' one assignment, so table constraints are checked on this line.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetDormantNull()
                Me(Me.tableSELDALIX_MstClient2.DormantColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Works on a detached row from NewRow as well as on a row already in the table, since
            ''' both have a record to read.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsDefaulterNull() As Boolean
                Return Me.IsNull(Me.tableSELDALIX_MstClient2.DefaulterColumn)
            End Function
            
            ''' <summary>
            ''' ColumnChanging handlers see DBNull as the proposed Defaulter value and can replace
            ''' it through the event arguments before it is stored.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetDefaulterNull()
                Me(Me.tableSELDALIX_MstClient2.DefaulterColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' For an ordinary column this matches comparing the cell with DBNull.Value. IsNull
            ''' also covers column types that carry their own null, which a plain DBNull comparison
            ''' would miss.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsBankruptcyNull() As Boolean
                Return Me.IsNull(Me.tableSELDALIX_MstClient2.BankruptcyColumn)
            End Function
            
            ''' <summary>
            ''' After this write, a row that was Unchanged shows up in GetChanges on its table or
            ''' DataSet.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetBankruptcyNull()
                Me(Me.tableSELDALIX_MstClient2.BankruptcyColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Other is tested on its own; OtherDesc has a separate helper, and a null in one says
            ''' nothing about the other.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsOtherNull() As Boolean
                Return Me.IsNull(Me.tableSELDALIX_MstClient2.OtherColumn)
            End Function
            
            ''' <summary>
            ''' Clearing Other does not touch OtherDesc; a caller wanting both empty calls
            ''' SetOtherNull and SetOtherDescNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetOtherNull()
                Me(Me.tableSELDALIX_MstClient2.OtherColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' A DataView or Select filter of the form OtherDesc IS NULL matches the same rows for
            ''' which this returns True.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsOtherDescNull() As Boolean
                Return Me.IsNull(Me.tableSELDALIX_MstClient2.OtherDescColumn)
            End Function
            
            ''' <summary>
            ''' An open DataView over the table re-evaluates its filter and sort for this row after
            ''' the write, so a view filtered on OtherDesc may gain or drop the row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetOtherDescNull()
                Me(Me.tableSELDALIX_MstClient2.OtherDescColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Takes no argument and changes nothing, so it can be called any number of times and
            ''' in any order relative to the other helpers.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsStopPaymentNull() As Boolean
                Return Me.IsNull(Me.tableSELDALIX_MstClient2.StopPaymentColumn)
            End Function
            
            ''' <summary>
            ''' DataSet writes are not synchronized, so calling this while another thread uses the
            ''' same table needs outside locking.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetStopPaymentNull()
                Me(Me.tableSELDALIX_MstClient2.StopPaymentColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' An empty string in a text column is a value, not a null, so such a Suspend cell
            ''' gives False.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsSuspendNull() As Boolean
                Return Me.IsNull(Me.tableSELDALIX_MstClient2.SuspendColumn)
            End Function
            
            ''' <summary>
            ''' Goes through the same indexer path as the other Set helpers, so table event handlers
            ''' see a change to SuspendColumn.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetSuspendNull()
                Me(Me.tableSELDALIX_MstClient2.SuspendColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' When this is True, reading Legal through the row indexer yields DBNull.Value, not
            ''' Nothing, so casting that result straight to a value type fails.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsLegalNull() As Boolean
                Return Me.IsNull(Me.tableSELDALIX_MstClient2.LegalColumn)
            End Function
            
            ''' <summary>
            ''' Once the write commits, Legal's Current version is DBNull while its Original version
            ''' keeps the value from the last AcceptChanges.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetLegalNull()
                Me(Me.tableSELDALIX_MstClient2.LegalColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' For a row in the Added state there is no Original version, but the test still
            ''' answers from the Current one.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsSettleProposalNull() As Boolean
                Return Me.IsNull(Me.tableSELDALIX_MstClient2.SettleProposalColumn)
            End Function
            
            ''' <summary>
            ''' In plain WriteXml output a DBNull cell is left out of the row's element, so after
            ''' this call SettleProposal no longer appears for this row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetSettleProposalNull()
                Me(Me.tableSELDALIX_MstClient2.SettleProposalColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' RiskStatus is checked independently of the columns above it; a null here implies
            ''' nothing about Active, Dormant or Suspend.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsRiskStatusNull() As Boolean
                Return Me.IsNull(Me.tableSELDALIX_MstClient2.RiskStatusColumn)
            End Function
            
            ''' <summary>
            ''' Writes DBNull even when RiskStatus already holds it, so a caller that wants to avoid
            ''' a change event can test IsRiskStatusNull first.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetRiskStatusNull()
                Me(Me.tableSELDALIX_MstClient2.RiskStatusColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' For a numeric NetWorth, zero is a value and gives False, while the absence of a
            ''' value, stored as DBNull, gives True.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsNetWorthNull() As Boolean
                Return Me.IsNull(Me.tableSELDALIX_MstClient2.NetWorthColumn)
            End Function
            
            ''' <summary>
            ''' Aggregates such as Compute with Sum(NetWorth) skip DBNull cells, so clearing
            ''' NetWorth drops this row's amount from such totals rather than adding zero.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetNetWorthNull()
                Me(Me.tableSELDALIX_MstClient2.NetWorthColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' In a DataView sorted ascending on MrktDepBill, rows for which this returns True sort
            ''' before rows with a value.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsMrktDepBillNull() As Boolean
                Return Me.IsNull(Me.tableSELDALIX_MstClient2.MrktDepBillColumn)
            End Function
            
            ''' <summary>
            ''' Clearing MrktDepBill can move the row within a DataView sorted on that column, since
            ''' DBNull compares below stored values.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetMrktDepBillNull()
                Me(Me.tableSELDALIX_MstClient2.MrktDepBillColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' RelName1 and RelCode1 are separate columns with separate helpers; a True here says
            ''' nothing about RelCode1.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsRelName1Null() As Boolean
                Return Me.IsNull(Me.tableSELDALIX_MstClient2.RelName1Column)
            End Function
            
            ''' <summary>
            ''' Clears RelName1 only; emptying the pair also needs SetRelCode1Null, in either order.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetRelName1Null()
                Me(Me.tableSELDALIX_MstClient2.RelName1Column) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' With RelName1 set and RelCode1 null, this returns True while IsRelName1Null returns
            ''' False.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsRelCode1Null() As Boolean
                Return Me.IsNull(Me.tableSELDALIX_MstClient2.RelCode1Column)
            End Function
            
            ''' <summary>
            ''' Touches RelCode1 and none of RelCode2 to RelCode4, each of which has its own Set
            ''' helper.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetRelCode1Null()
                Me(Me.tableSELDALIX_MstClient2.RelCode1Column) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' The numbered columns are not linked to each other, so mixed null states among them
            ''' can occur.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsRelName2Null() As Boolean
                Return Me.IsNull(Me.tableSELDALIX_MstClient2.RelName2Column)
            End Function
            
            ''' <summary>
            ''' Clearing RelName2 does not shift RelName3 or RelName4 down; the numbered slots keep
            ''' their positions.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetRelName2Null()
                Me(Me.tableSELDALIX_MstClient2.RelName2Column) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Read from the default version, so inside an open edit the proposed RelCode2 value is
            ''' what counts.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsRelCode2Null() As Boolean
                Return Me.IsNull(Me.tableSELDALIX_MstClient2.RelCode2Column)
            End Function
            
            ''' <summary>
            ''' Leaves RelName2 untouched; a pair in which RelCode2 alone is DBNull is a state the
            ''' row accepts.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetRelCode2Null()
                Me(Me.tableSELDALIX_MstClient2.RelCode2Column) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Worked case: a row with values in slots 1 and 4 but DBNull in slot 3 gives True
            ''' here, and False for IsRelName1Null and IsRelName4Null.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsRelName3Null() As Boolean
                Return Me.IsNull(Me.tableSELDALIX_MstClient2.RelName3Column)
            End Function
            
            ''' <summary>
            ''' Passing RelName3Column ties the write to this table's schema rather than to a name
            ''' string.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetRelName3Null()
                Me(Me.tableSELDALIX_MstClient2.RelName3Column) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Worked case: calling SetRelCode3Null and then assigning a value to RelCode3 makes
            ''' this return False again, since the later write replaces the DBNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsRelCode3Null() As Boolean
                Return Me.IsNull(Me.tableSELDALIX_MstClient2.RelCode3Column)
            End Function
            
            ''' <summary>
            ''' Raises ColumnChanged with RelCode3Column as the changed column, so a handler can
            ''' tell which numbered slot was cleared.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetRelCode3Null()
                Me(Me.tableSELDALIX_MstClient2.RelCode3Column) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Last numbered RelName slot, tested like the first three and with no check of the
            ''' earlier slots.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsRelName4Null() As Boolean
                Return Me.IsNull(Me.tableSELDALIX_MstClient2.RelName4Column)
            End Function
            
            ''' <summary>
            ''' Clearing the fourth slot does not affect slots 1 to 3.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetRelName4Null()
                Me(Me.tableSELDALIX_MstClient2.RelName4Column) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' A row with all four RelCode slots cleared returns True from each of the four RelCode
            ''' tests.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsRelCode4Null() As Boolean
                Return Me.IsNull(Me.tableSELDALIX_MstClient2.RelCode4Column)
            End Function
            
            ''' <summary>
            ''' After all four SetRelCode1Null to SetRelCode4Null calls, the row holds DBNull in
            ''' each RelCode slot.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetRelCode4Null()
                Me(Me.tableSELDALIX_MstClient2.RelCode4Column) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' BankCode1 pairs by number with BankAcctNo1, yet the two are separate cells; this
            ''' tests the code column alone.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsBankCode1Null() As Boolean
                Return Me.IsNull(Me.tableSELDALIX_MstClient2.BankCode1Column)
            End Function
            
            ''' <summary>
            ''' Leaves BankAcctNo1 in place, so after this call a row can hold an account number
            ''' with no code.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetBankCode1Null()
                Me(Me.tableSELDALIX_MstClient2.BankCode1Column) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' An account number stored as an empty string or as zeros is still a value; a DBNull
            ''' cell gives True.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsBankAcctNo1Null() As Boolean
                Return Me.IsNull(Me.tableSELDALIX_MstClient2.BankAcctNo1Column)
            End Function
            
            ''' <summary>
            ''' Clears BankAcctNo1 only; emptying the whole first bank pair also needs
            ''' SetBankCode1Null.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetBankAcctNo1Null()
                Me(Me.tableSELDALIX_MstClient2.BankAcctNo1Column) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Second bank slot, tested independently of the first and third.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsBankCode2Null() As Boolean
                Return Me.IsNull(Me.tableSELDALIX_MstClient2.BankCode2Column)
            End Function
            
            ''' <summary>
            ''' In an open edit this DBNull stays proposed until EndEdit.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetBankCode2Null()
                Me(Me.tableSELDALIX_MstClient2.BankCode2Column) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' When the row came from a data adapter fill, a NULL BankAcctNo2 in the source shows
            ''' up here as True.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsBankAcctNo2Null() As Boolean
                Return Me.IsNull(Me.tableSELDALIX_MstClient2.BankAcctNo2Column)
            End Function
            
            ''' <summary>
            ''' When the row is later saved through a data adapter, the DBNull written here is sent
            ''' as a database NULL for BankAcctNo2.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetBankAcctNo2Null()
                Me(Me.tableSELDALIX_MstClient2.BankAcctNo2Column) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Third and last numbered bank slot; gives False when BankCode3 holds a value in the
            ''' default version.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsBankCode3Null() As Boolean
                Return Me.IsNull(Me.tableSELDALIX_MstClient2.BankCode3Column)
            End Function
            
            ''' <summary>
            ''' Clearing BankCode3 does not move the BankCode1 or BankCode2 values.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetBankCode3Null()
                Me(Me.tableSELDALIX_MstClient2.BankCode3Column) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' After SetBankAcctNo3Null on an Unchanged row, this returns True and the row's
            ''' RowState reads Modified.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsBankAcctNo3Null() As Boolean
                Return Me.IsNull(Me.tableSELDALIX_MstClient2.BankAcctNo3Column)
            End Function
            
            ''' <summary>
            ''' RejectChanges after this write puts back the BankAcctNo3 value from the last
            ''' AcceptChanges.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetBankAcctNo3Null()
                Me(Me.tableSELDALIX_MstClient2.BankAcctNo3Column) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' First of the Fatca-prefixed columns; each has its own test, so a True here tells
            ''' nothing about FatcaFrAddress or the others.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsFatcaFrResidentsNull() As Boolean
                Return Me.IsNull(Me.tableSELDALIX_MstClient2.FatcaFrResidentsColumn)
            End Function
            
            ''' <summary>
            ''' Stores DBNull in FatcaFrResidents and leaves the other Fatca cells as they were.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetFatcaFrResidentsNull()
                Me(Me.tableSELDALIX_MstClient2.FatcaFrResidentsColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' FatcaFrAddressColumn is a different column from FatcaPAGrantFrAddrColumn further
            ''' down, so the two need separate checks.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsFatcaFrAddressNull() As Boolean
                Return Me.IsNull(Me.tableSELDALIX_MstClient2.FatcaFrAddressColumn)
            End Function
            
            ''' <summary>
            ''' FatcaPAGrantFrAddr keeps its value and needs its own Set call.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetFatcaFrAddressNull()
                Me(Me.tableSELDALIX_MstClient2.FatcaFrAddressColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Inside BeginEdit, a just-proposed FatcaFrPOBirth value decides the answer.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsFatcaFrPOBirthNull() As Boolean
                Return Me.IsNull(Me.tableSELDALIX_MstClient2.FatcaFrPOBirthColumn)
            End Function
            
            ''' <summary>
            ''' A ColumnChanging handler can read the DBNull proposed for FatcaFrPOBirth and put
            ''' another value in its place before it is stored.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetFatcaFrPOBirthNull()
                Me(Me.tableSELDALIX_MstClient2.FatcaFrPOBirthColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' FatcaFrPOBox and FatcaFrPOBirth share a prefix but are separate columns, each with
            ''' its own null test.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsFatcaFrPOBoxNull() As Boolean
                Return Me.IsNull(Me.tableSELDALIX_MstClient2.FatcaFrPOBoxColumn)
            End Function
            
            ''' <summary>
            ''' Calling this twice leaves the same DBNull in FatcaFrPOBox.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetFatcaFrPOBoxNull()
                Me(Me.tableSELDALIX_MstClient2.FatcaFrPOBoxColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Tested like the FatcaFr columns, through its own column object,
            ''' FatcaPAGrantFrAddrColumn.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsFatcaPAGrantFrAddrNull() As Boolean
                Return Me.IsNull(Me.tableSELDALIX_MstClient2.FatcaPAGrantFrAddrColumn)
            End Function
            
            ''' <summary>
            ''' Writes DBNull to FatcaPAGrantFrAddr independently of FatcaFrAddress.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetFatcaPAGrantFrAddrNull()
                Me(Me.tableSELDALIX_MstClient2.FatcaPAGrantFrAddrColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' A Deleted row cannot answer this: reading its default version throws
            ''' DeletedRowInaccessibleException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsFatcaFrAccountNull() As Boolean
                Return Me.IsNull(Me.tableSELDALIX_MstClient2.FatcaFrAccountColumn)
            End Function
            
            ''' <summary>
            ''' If FatcaFrAccountColumn disallows nulls, this write throws NoNullAllowedException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetFatcaFrAccountNull()
                Me(Me.tableSELDALIX_MstClient2.FatcaFrAccountColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' An empty or whitespace string in FatcaFrTel gives False, because the test is for
            ''' DBNull and not for blank text.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsFatcaFrTelNull() As Boolean
                Return Me.IsNull(Me.tableSELDALIX_MstClient2.FatcaFrTelColumn)
            End Function
            
            ''' <summary>
            ''' An open DataView filtered on FatcaFrTel IS NULL gains this row once the write
            ''' commits.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetFatcaFrTelNull()
                Me(Me.tableSELDALIX_MstClient2.FatcaFrTelColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Returns True for DBNull in FatcaTIN, the state that SetFatcaTINNull produces.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsFatcaTINNull() As Boolean
                Return Me.IsNull(Me.tableSELDALIX_MstClient2.FatcaTINColumn)
            End Function
            
            ''' <summary>
            ''' After this call, IsFatcaTINNull returns True until a new FatcaTIN value is assigned
            ''' or the change is rolled back with CancelEdit or RejectChanges.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetFatcaTINNull()
                Me(Me.tableSELDALIX_MstClient2.FatcaTINColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Tests FatcaNFFE for DBNull in the default version, the same way as the columns
            ''' above; it takes no argument and changes nothing in the row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsFatcaNFFENull() As Boolean
                Return Me.IsNull(Me.tableSELDALIX_MstClient2.FatcaNFFEColumn)
            End Function
            
        End Class
        
    End Class
    
End Namespace
