Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_CALSAVORateRef
    
    Partial Public Class DsProGenGST
        Inherits Global.System.Data.DataSet
        
        Partial Public Class sp_GenerateCreditNoteRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Writes DBNull.Value (Convert.DBNull) into ReturnMsg. DataRow treats DBNull as "no
            ''' value", which is distinct from an empty string. The write goes through the DataRow
            ''' indexer, so it raises the table's ColumnChanging and ColumnChanged events and
            ''' follows the row's edit state. If the column disallows nulls, it throws
            ''' NoNullAllowedException instead of clearing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetReturnMsgNull()
                ' Inside BeginEdit the DBNull lands in the proposed version and CancelEdit undoes
                ' it. Outside an edit it goes straight to the current version, and an Unchanged
                ' row becomes Modified. The next AcceptChanges or update then treats the message
                ' as cleared.
                Me(Me.tablesp_GenerateCreditNote.ReturnMsgColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' True only when ErrorNo holds DBNull in the row's default version. Check this before
            ''' reading a typed value for the column, because a cast from DBNull fails rather than
            ''' yielding Nothing or zero.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsErrorNoNull() As Boolean
                ' IsNull with a DataColumn argument reads the default version. During an edit that
                ' is the proposed value, otherwise the current one. So a SetErrorNoNull made
                ' inside BeginEdit already makes this return True before EndEdit is called.
                Return Me.IsNull(Me.tablesp_GenerateCreditNote.ErrorNoColumn)
            End Function
            
            ''' <summary>
            ''' Clears ErrorNo with DBNull under the same rules as SetReturnMsgNull: change events
            ''' fire, and a column that disallows nulls throws.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetErrorNoNull()
                ' The column object is reached through the table field, not by a name string, so
                ' no lookup by name happens. This write and the test in IsErrorNoNull use that
                ' same DataColumn and so always address the same column.
                Me(Me.tablesp_GenerateCreditNote.ErrorNoColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Each Is...Null and Set...Null pair from here down follows the pattern of ErrorNo.
            ''' The test reads the default row version, and the clear writes DBNull through the
            ''' indexer.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsSourceSystemNull() As Boolean
                ' A deleted row has no default version to read, so this test throws
                ' DeletedRowInaccessibleException instead of returning False. When looping over
                ' rows that may be deleted, check RowState before calling it.
                Return Me.IsNull(Me.tablesp_GenerateCreditNote.SourceSystemColumn)
            End Function
            
            ''' <summary>
            ''' Clearing SourceSystem leaves the other columns untouched; each Set...Null affects
            ''' exactly one column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetSourceSystemNull()
                ' A ColumnChanging handler receives DBNull as the ProposedValue and may replace it
                ' or throw. If it throws, the write is abandoned and SourceSystem keeps its
                ' previous value, so the clear must not be assumed to have happened.
                Me(Me.tablesp_GenerateCreditNote.SourceSystemColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' DebuggerNonUserCode makes the debugger step over these accessors under Just My Code,
            ''' so a breakpoint placed inside them may not stop; break at the caller instead.
            ''' Returns True when EntityCode has no value in the default version.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsEntityCodeNull() As Boolean
                ' The answer is taken fresh from the row on every call, so it reflects writes made
                ' since the last call, including writes made by ColumnChanged handlers.
                Return Me.IsNull(Me.tablesp_GenerateCreditNote.EntityCodeColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetEntityCodeNull()
                ' RejectChanges after this call brings the original EntityCode back. After
                ' AcceptChanges the DBNull becomes the original value, and RejectChanges no longer
                ' restores the old code.
                Me(Me.tablesp_GenerateCreditNote.EntityCodeColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsBranchCodeNull() As Boolean
                ' BranchCode is tested apart from EntityCode, so a row may hold an entity code
                ' with no branch or the reverse. Code that needs both must check each one.
                Return Me.IsNull(Me.tablesp_GenerateCreditNote.BranchCodeColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetBranchCodeNull()
                ' Any DataColumn whose Expression refers to BranchCode is recomputed after this
                ' write. The computed result may itself become DBNull, so readers of such columns
                ' need their own null test.
                Me(Me.tablesp_GenerateCreditNote.BranchCodeColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' EInvoiceFlag may be stored as DBNull, so "absent" is a third state alongside
            ''' whatever values the column accepts. Test it here before treating the flag as set or
            ''' unset.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsEInvoiceFlagNull() As Boolean
                ' DataTable.Select or a DataView RowFilter written as "EInvoiceFlag IS NULL"
                ' matches the same rows for which this returns True. Filtering in bulk and testing
                ' row by row therefore agree.
                Return Me.IsNull(Me.tablesp_GenerateCreditNote.EInvoiceFlagColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetEInvoiceFlagNull()
                ' After this clear, a typed read of EInvoiceFlag cannot produce a value. Any
                ' branch that decides on the flag has to call IsEInvoiceFlagNull first and choose
                ' a behaviour for the absent case.
                Me(Me.tablesp_GenerateCreditNote.EInvoiceFlagColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsProductCodeNull() As Boolean
                ' The check is per row. Another row in sp_GenerateCreditNote can hold a
                ' ProductCode while this one does not, so a table-wide decision must look at every
                ' row.
                Return Me.IsNull(Me.tablesp_GenerateCreditNote.ProductCodeColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetProductCodeNull()
                ' Only this row's ProductCode changes. The column's DefaultValue, which applies to
                ' newly created rows, is left as it is, so new rows are not cleared by this call.
                Me(Me.tablesp_GenerateCreditNote.ProductCodeColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsTrnCodeNull() As Boolean
                ' TrnCode is tested on its own. A null here says nothing about ProductCode or
                ' UserID on the same row.
                Return Me.IsNull(Me.tablesp_GenerateCreditNote.TrnCodeColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetTrnCodeNull()
                ' Clearing TrnCode through this method differs from assigning an empty string.
                ' Only the DBNull written here makes IsTrnCodeNull return True afterwards.
                Me(Me.tablesp_GenerateCreditNote.TrnCodeColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsUserIDNull() As Boolean
                ' UserID and KeyInBy are separate columns with separate null states. No code here
                ' copies one into the other or checks that they agree.
                Return Me.IsNull(Me.tablesp_GenerateCreditNote.UserIDColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetUserIDNull()
                ' The write goes through the indexer even when UserID already holds DBNull.
                ' ColumnChanging and ColumnChanged handlers therefore still run and must tolerate
                ' a clear that changes nothing.
                Me(Me.tablesp_GenerateCreditNote.UserIDColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' The DefaultNo, DefaultDt and DefaultAmt columns and their numbered variants are
            ''' separate columns. Clearing one never clears another in the same series.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsDefaultNoNull() As Boolean
                ' DefaultNo stands apart from DefaultNo1 through DefaultNo6. Testing it does not
                ' report on any numbered variant.
                Return Me.IsNull(Me.tablesp_GenerateCreditNote.DefaultNoColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetDefaultNoNull()
                ' Inside BeginEdit this clear is only proposed, so another IsDefaultNoNull call in
                ' the same edit already sees it. CancelEdit discards it.
                Me(Me.tablesp_GenerateCreditNote.DefaultNoColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsDefaultDtNull() As Boolean
                ' Test DefaultDt before turning it into a date. Showing a blank field for a
                ' cleared value avoids the cast failure and does not need a placeholder date
                ' standing in for "none".
                Return Me.IsNull(Me.tablesp_GenerateCreditNote.DefaultDtColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetDefaultDtNull()
                ' The clear is kept in the row's current version until AcceptChanges. Until then
                ' HasVersion(DataRowVersion.Original) still reaches the old DefaultDt, which is
                ' what RejectChanges restores.
                Me(Me.tablesp_GenerateCreditNote.DefaultDtColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' A DefaultAmt that is DBNull is not the same as an amount of zero. Code that sums
            ''' amounts must test this first, or the cast from DBNull will fail.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsDefaultAmtNull() As Boolean
                ' Run the null test in the same version you will read. Inside an edit IsNull looks
                ' at the proposed value, while a read of the Original version may still hold an
                ' amount.
                Return Me.IsNull(Me.tablesp_GenerateCreditNote.DefaultAmtColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetDefaultAmtNull()
                ' An amount cleared here is missing, not zero. A report that should count it as
                ' zero has to add that rule itself after testing IsDefaultAmtNull.
                Me(Me.tablesp_GenerateCreditNote.DefaultAmtColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsDefaultNo2Null() As Boolean
                ' DefaultNo2 has its own null state. A row can carry DefaultNo and DefaultNo2 with
                ' either one cleared.
                Return Me.IsNull(Me.tablesp_GenerateCreditNote.DefaultNo2Column)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetDefaultNo2Null()
                ' Clearing DefaultNo2 leaves DefaultDt2 and DefaultAmt2 as they were. Callers that
                ' treat the three as one group must clear each one.
                Me(Me.tablesp_GenerateCreditNote.DefaultNo2Column) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsDefaultDt2Null() As Boolean
                ' DefaultDt2 is checked in the same way as DefaultDt, but on its own column. A
                ' filled DefaultDt says nothing about this one.
                Return Me.IsNull(Me.tablesp_GenerateCreditNote.DefaultDt2Column)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetDefaultDt2Null()
                ' If DefaultDt2 disallows nulls, the NoNullAllowedException is thrown from the
                ' indexer here. The row keeps its previous date.
                Me(Me.tablesp_GenerateCreditNote.DefaultDt2Column) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsDefaultAmt2Null() As Boolean
                ' For a total of DefaultAmt and DefaultAmt2, test each one. With DefaultAmt 150
                ' and DefaultAmt2 cleared, a guarded sum gives 150, while an unguarded read of
                ' DefaultAmt2 throws before any addition happens.
                Return Me.IsNull(Me.tablesp_GenerateCreditNote.DefaultAmt2Column)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetDefaultAmt2Null()
                ' After this write, Select with "DefaultAmt2 IS NULL" includes the row. Aggregates
                ' such as Compute("Sum(DefaultAmt2)", filter) skip it rather than adding zero.
                Me(Me.tablesp_GenerateCreditNote.DefaultAmt2Column) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' KeyInBy and KeyInDate are independent columns; clearing one does not clear the
            ''' other.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsKeyInByNull() As Boolean
                ' KeyInBy is checked in the default version. Inside an edit a proposed clear
                ' already counts as null.
                Return Me.IsNull(Me.tablesp_GenerateCreditNote.KeyInByColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetKeyInByNull()
                ' A ColumnChanged handler that reacts to KeyInBy sees DBNull as the new value. It
                ' should not cast the value without checking first.
                Me(Me.tablesp_GenerateCreditNote.KeyInByColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsKeyInDateNull() As Boolean
                ' KeyInDate is tested here without regard to KeyInBy. A row may name who keyed it
                ' in but carry no date, or the reverse.
                Return Me.IsNull(Me.tablesp_GenerateCreditNote.KeyInDateColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetKeyInDateNull()
                ' Like the other clears, this one is undone by RejectChanges until AcceptChanges
                ' makes the DBNull the original value.
                Me(Me.tablesp_GenerateCreditNote.KeyInDateColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsDefaultNo1Null() As Boolean
                ' DefaultNo1 is a distinct column next to DefaultNo and DefaultNo2. A loop over
                ' the numbered series has to call each test by its name, because this row offers
                ' no indexed access to the series.
                Return Me.IsNull(Me.tablesp_GenerateCreditNote.DefaultNo1Column)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetDefaultNo1Null()
                ' Only DefaultNo1 changes. DefaultNo keeps its value.
                Me(Me.tablesp_GenerateCreditNote.DefaultNo1Column) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsDefaultNo3Null() As Boolean
                ' The check reads DefaultNo3 through its DataColumn, so it is unaffected by the
                ' column's caption or by the order of columns in the table.
                Return Me.IsNull(Me.tablesp_GenerateCreditNote.DefaultNo3Column)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetDefaultNo3Null()
                ' Clearing DefaultNo3 raises the change events for that column alone. Handlers
                ' filtering on e.Column see DefaultNo3Column only.
                Me(Me.tablesp_GenerateCreditNote.DefaultNo3Column) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsDefaultNo4Null() As Boolean
                ' DefaultNo4 follows the same rule as its neighbours: DBNull in the default
                ' version yields True.
                Return Me.IsNull(Me.tablesp_GenerateCreditNote.DefaultNo4Column)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetDefaultNo4Null()
                ' If a unique constraint covers DefaultNo4, the indexer checks it as part of this
                ' write, and the row must still satisfy it afterwards.
                Me(Me.tablesp_GenerateCreditNote.DefaultNo4Column) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsDefaultNo5Null() As Boolean
                ' On a row that was detached from its table by Remove, the default version is
                ' gone, so this test and the typed reads cannot be used.
                Return Me.IsNull(Me.tablesp_GenerateCreditNote.DefaultNo5Column)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetDefaultNo5Null()
                ' The clear is recorded in the row's edit state like any other write. GetChanges
                ' after this call includes the row if it was Unchanged before.
                Me(Me.tablesp_GenerateCreditNote.DefaultNo5Column) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsDefaultNo6Null() As Boolean
                ' DefaultNo6 is the last of the numbered DefaultNo columns handled here. Each one
                ' has its own test and clear.
                Return Me.IsNull(Me.tablesp_GenerateCreditNote.DefaultNo6Column)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetDefaultNo6Null()
                ' Writing DBNull here does not set RowError or any column error. Errors set
                ' elsewhere stay until they are cleared.
                Me(Me.tablesp_GenerateCreditNote.DefaultNo6Column) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' The electronic-invoice columns with a 2 suffix each have their own null state. Each
            ''' must be tested or cleared on its own.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsEInvoiceType2Null() As Boolean
                ' EInvoiceType2 is tested independently of EInvoiceFlag. A flag that is set with
                ' no type, or a type with no flag, is possible as far as this row is concerned.
                Return Me.IsNull(Me.tablesp_GenerateCreditNote.EInvoiceType2Column)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetEInvoiceType2Null()
                ' The clear applies to EInvoiceType2 only. EInvoiceCode2 and OriEInvoiceRefNo2
                ' keep their values.
                Me(Me.tablesp_GenerateCreditNote.EInvoiceType2Column) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Clearing a bank account column stores DBNull, so a later IsBuyerBankAccountNo2Null
            ''' returns True, whereas an empty string would return False.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsBuyerBankAccountNo2Null() As Boolean
                Return Me.IsNull(Me.tablesp_GenerateCreditNote.BuyerBankAccountNo2Column)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetBuyerBankAccountNo2Null()
                ' Only the buyer account is cleared. SupplierBankAccountNo2 is a separate column
                ' and keeps its value.
                Me(Me.tablesp_GenerateCreditNote.BuyerBankAccountNo2Column) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsSupplierBankAccountNo2Null() As Boolean
                ' The supplier account has its own null state. Test it on its own even when the
                ' buyer account is known to be present.
                Return Me.IsNull(Me.tablesp_GenerateCreditNote.SupplierBankAccountNo2Column)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetSupplierBankAccountNo2Null()
                ' Clearing the supplier account raises events for SupplierBankAccountNo2Column
                ' only. A handler watching the buyer account does not see this change.
                Me(Me.tablesp_GenerateCreditNote.SupplierBankAccountNo2Column) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsEInvoiceCode2Null() As Boolean
                ' EInvoiceCode2 may be null while EInvoiceType2 is filled. Each test reports on
                ' its own column only.
                Return Me.IsNull(Me.tablesp_GenerateCreditNote.EInvoiceCode2Column)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetEInvoiceCode2Null()
                ' Like every clear in this row class, this one is subject to the column's
                ' AllowDBNull setting and is undone by RejectChanges before AcceptChanges.
                Me(Me.tablesp_GenerateCreditNote.EInvoiceCode2Column) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' OriEInvoiceRefNo2 is handled like any other column here. No check ties its null
            ''' state to any other column on the row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsOriEInvoiceRefNo2Null() As Boolean
                Return Me.IsNull(Me.tablesp_GenerateCreditNote.OriEInvoiceRefNo2Column)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetOriEInvoiceRefNo2Null()
                ' Clearing the reference does not alter EInvoiceType2 or EInvoiceCode2. If those
                ' columns should be cleared together, the caller must clear each one.
                Me(Me.tablesp_GenerateCreditNote.OriEInvoiceRefNo2Column) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' BuyerCity2, BuyerState2 and BuyerCountry2 are cleared one at a time; clearing the
            ''' city does not clear state or country.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsBuyerCity2Null() As Boolean
                ' True only for BuyerCity2. A row with no city may still have a state and country
                ' filled.
                Return Me.IsNull(Me.tablesp_GenerateCreditNote.BuyerCity2Column)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetBuyerCity2Null()
                ' Only BuyerCity2Column appears in the ColumnChanged event raised by this write.
                Me(Me.tablesp_GenerateCreditNote.BuyerCity2Column) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsBuyerState2Null() As Boolean
                ' BuyerState2 is tested in the default version, the same as the other columns.
                Return Me.IsNull(Me.tablesp_GenerateCreditNote.BuyerState2Column)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetBuyerState2Null()
                ' The state is cleared on its own. BuyerCountry2 keeps its value.
                Me(Me.tablesp_GenerateCreditNote.BuyerState2Column) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsBuyerCountry2Null() As Boolean
                ' BuyerCountry2 is the last column tested on this row. Its null state depends on
                ' no other address column.
                Return Me.IsNull(Me.tablesp_GenerateCreditNote.BuyerCountry2Column)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetBuyerCountry2Null()
                ' After this clear, a filter such as "BuyerCountry2 IS NULL" in Select or a
                ' DataView picks up the row.
                Me(Me.tablesp_GenerateCreditNote.BuyerCountry2Column) = Global.System.Convert.DBNull
            End Sub
            
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class LorvoVexExpPaymentTrnRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Friend, so rows come only from the table's row-building machinery (NewRow and
            ''' loading), never from outside code.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                ' The base constructor attaches the row to its table and its record. The field set
                ' next holds the typed table, so every property below can reach its DataColumn
                ' objects without casting Me.Table again.
                MyBase.New(rb)
                ' Throws InvalidCastException if the builder belongs to a table that is not a
                ' LorvoVexExpPaymentTrnDataTable. This cast must run after MyBase.New, because
                ' Me.Table is only set once the base row is built.
                Me.tableLorvoVexExpPaymentTrn = CType(Me.Table,LorvoVexExpPaymentTrnDataTable)
            End Sub
            
            ''' <summary>
            ''' This row shows no Is...Null companions. Reading a column that holds DBNull fails in
            ''' the cast with InvalidCastException ("Conversion from type 'DBNull' to type
            ''' 'String'"), so a missing value never comes back as Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qPaymentID() As String
                Get
                    ' The cast turns whatever object the column holds into text. Only DBNull
                    ' fails; a non-text value comes back as its string form.
                    Return CType(Me(Me.tableLorvoVexExpPaymentTrn.qPaymentIDColumn),String)
                End Get
                Set
                    ' The write goes through the indexer, so the change events fire. Outside
                    ' BeginEdit an Unchanged row becomes Modified. Text longer than a MaxLength
                    ' set on the column raises ArgumentException, and the old value stays.
                    Me(Me.tableLorvoVexExpPaymentTrn.qPaymentIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Date is a value type, so DBNull cannot be returned through this property and the
            ''' getter throws when the column is empty. The setter always writes a concrete date, so
            ''' this property can never clear the column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property InvoiceDate() As Date
                Get
                    ' The cast returns the stored value with its time of day. It equals a
                    ' date-only value only when that time is midnight, so compare on the Date part
                    ' when only the day matters.
                    Return CType(Me(Me.tableLorvoVexExpPaymentTrn.InvoiceDateColumn),Date)
                End Get
                Set
                    ' Under Option Strict Off a caller may assign text to this property. VB
                    ' converts it to Date at the call site using the current culture, so the same
                    ' text can parse differently on machines with different settings.
                    Me(Me.tableLorvoVexExpPaymentTrn.InvoiceDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' PaymentDate is a separate column from InvoiceDate. No ordering between the two is
            ''' checked here, so a payment date earlier than the invoice date is stored as given.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PaymentDate() As Date
                Get
                    ' PaymentDate is read through its own column. A value in InvoiceDate does not
                    ' fill it.
                    Return CType(Me(Me.tableLorvoVexExpPaymentTrn.PaymentDateColumn),Date)
                End Get
                Set
                    ' The assigned Date is written as given, time included. No rounding to the day
                    ' happens here.
                    Me(Me.tableLorvoVexExpPaymentTrn.PaymentDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' PaymentPeriod is typed as String, so any period text is stored as given. No parsing
            ''' or range check happens in this row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PaymentPeriod() As String
                Get
                    ' Any text stored in PaymentPeriod comes back unchanged, including leading or
                    ' trailing spaces.
                    Return CType(Me(Me.tableLorvoVexExpPaymentTrn.PaymentPeriodColumn),String)
                End Get
                Set
                    ' Writing the period raises the change events for PaymentPeriodColumn. Inside
                    ' an edit the value stays proposed until EndEdit.
                    Me(Me.tableLorvoVexExpPaymentTrn.PaymentPeriodColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Like the other q-prefixed columns, qFundCode is read with a plain cast and throws on
            ''' DBNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qFundCode() As String
                Get
                    ' qFundCode is read through the cached table field. The lookup uses the
                    ' DataColumn object, not a name string.
                    Return CType(Me(Me.tableLorvoVexExpPaymentTrn.qFundCodeColumn),String)
                End Get
                Set
                    ' Assigning a fund code goes through the same indexer rules as the other
                    ' setters: events fire, AllowDBNull and MaxLength are checked, and the row
                    ' state is updated.
                    Me(Me.tableLorvoVexExpPaymentTrn.qFundCodeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qExpType() As String
                Get
                    ' qExpType is returned as stored. Case and spacing are kept, so comparisons
                    ' with other codes must decide on case themselves.
                    Return CType(Me(Me.tableLorvoVexExpPaymentTrn.qExpTypeColumn),String)
                End Get
                Set
                    ' The setter stores the text unchanged. PVExpTypeDesc is a separate column and
                    ' is not refreshed when qExpType changes.
                    Me(Me.tableLorvoVexExpPaymentTrn.qExpTypeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qPayeeCode() As String
                Get
                    ' qPayeeCode is read on its own. It is not checked against PayeeBankAccNo or
                    ' PayeeBankAccName.
                    Return CType(Me(Me.tableLorvoVexExpPaymentTrn.qPayeeCodeColumn),String)
                End Get
                Set
                    ' A new payee code leaves the bank account, account name and email columns
                    ' unchanged. Callers must update those themselves.
                    Me(Me.tableLorvoVexExpPaymentTrn.qPayeeCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' InvoiceNo is a String, so values such as 000123 keep their leading zeros and are
            ''' compared as text, not as numbers.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property InvoiceNo() As String
                Get
                    ' Ordering rows by InvoiceNo sorts as text, so "10" comes before "9". Pad the
                    ' numbers or convert them if numeric order is needed.
                    Return CType(Me(Me.tableLorvoVexExpPaymentTrn.InvoiceNoColumn),String)
                End Get
                Set
                    ' The invoice number is written as given. Surrounding spaces are kept and make
                    ' otherwise equal numbers differ.
                    Me(Me.tableLorvoVexExpPaymentTrn.InvoiceNoColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PVExpTypeDesc() As String
                Get
                    ' The description is read from its own column. It is not derived from qExpType
                    ' in this row.
                    Return CType(Me(Me.tableLorvoVexExpPaymentTrn.PVExpTypeDescColumn),String)
                End Get
                Set
                    ' Writing the description raises change events only for PVExpTypeDescColumn.
                    Me(Me.tableLorvoVexExpPaymentTrn.PVExpTypeDescColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ExtraDesc() As String
                Get
                    ' ExtraDesc follows the same read rule as the other text columns and fails on
                    ' DBNull.
                    Return CType(Me(Me.tableLorvoVexExpPaymentTrn.ExtraDescColumn),String)
                End Get
                Set
                    ' The extra description is stored as given. A value longer than a MaxLength
                    ' set on the column raises ArgumentException.
                    Me(Me.tableLorvoVexExpPaymentTrn.ExtraDescColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' PayeeBankAccNo is a String, so an account like 0012345678 keeps its leading zeros.
            ''' Spaces or dashes entered by a user are stored as they are.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PayeeBankAccNo() As String
                Get
                    ' The cast returns the account text exactly as stored, so account numbers
                    ' compared with other sources must be in the same format to match.
                    Return CType(Me(Me.tableLorvoVexExpPaymentTrn.PayeeBankAccNoColumn),String)
                End Get
                Set
                    ' Assigning the account number does not touch PayeeBankAccName or
                    ' PayeeBankCPCode.
                    Me(Me.tableLorvoVexExpPaymentTrn.PayeeBankAccNoColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PayeeBankAccName() As String
                Get
                    ' The account name is returned as stored, with its original case and spacing.
                    Return CType(Me(Me.tableLorvoVexExpPaymentTrn.PayeeBankAccNameColumn),String)
                End Get
                Set
                    ' The account name is written independently of the account number. A mismatch
                    ' between the two is not detected here.
                    Me(Me.tableLorvoVexExpPaymentTrn.PayeeBankAccNameColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PayeeBankCPCode() As String
                Get
                    ' PayeeBankCPCode is read as text through its own column.
                    Return CType(Me(Me.tableLorvoVexExpPaymentTrn.PayeeBankCPCodeColumn),String)
                End Get
                Set
                    ' The code is stored as given, and the write raises change events for
                    ' PayeeBankCPCodeColumn.
                    Me(Me.tableLorvoVexExpPaymentTrn.PayeeBankCPCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' PayeeEmail is stored as plain text with no format check in this row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PayeeEmail() As String
                Get
                    ' The email comes back exactly as it was written, with its case and any
                    ' spaces.
                    Return CType(Me(Me.tableLorvoVexExpPaymentTrn.PayeeEmailColumn),String)
                End Get
                Set
                    ' Writing the email updates only this column. The row state and events follow
                    ' the indexer's rules.
                    Me(Me.tableLorvoVexExpPaymentTrn.PayeeEmailColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' AccrualCurrency and PayCurrency are independent columns. This row does no conversion
            ''' between them, so they can differ, for example an accrual in one currency paid out in
            ''' another.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AccrualCurrency() As String
                Get
                    ' AccrualCurrency is returned as stored. Plain String equality treats "usd"
                    ' and "USD" as different.
                    Return CType(Me(Me.tableLorvoVexExpPaymentTrn.AccrualCurrencyColumn),String)
                End Get
                Set
                    ' The accrual currency is stored without any check against PayCurrency.
                    Me(Me.tableLorvoVexExpPaymentTrn.AccrualCurrencyColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PayCurrency() As String
                Get
                    ' PayCurrency is read from its own column. An AccrualCurrency value does not
                    ' fill it.
                    Return CType(Me(Me.tableLorvoVexExpPaymentTrn.PayCurrencyColumn),String)
                End Get
                Set
                    ' Changing the pay currency does not recalculate anything on the row. Only
                    ' this column and its change events are affected.
                    Me(Me.tableLorvoVexExpPaymentTrn.PayCurrencyColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' PaymentMode is free text at this level. Any value the column's type and constraints
            ''' accept is stored.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PaymentMode() As String
                Get
                    ' The mode comes back as stored. Callers branching on it must match the exact
                    ' text, case included.
                    Return CType(Me(Me.tableLorvoVexExpPaymentTrn.PaymentModeColumn),String)
                End Get
                Set
                    ' Writing the mode goes through the indexer like the other setters. Inside
                    ' BeginEdit it stays proposed until EndEdit and is discarded by CancelEdit.
                    Me(Me.tableLorvoVexExpPaymentTrn.PaymentModeColumn) = value
                End Set
            End Property
            
        End Class
        
    End Class
    
End Namespace
