Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_CALSAVORateRef

    Partial Public Class DsProGenGST
        Inherits DataSet

        Partial Public Class sp_GenerateEInvoiceRow
            Inherits DataRow

            ''' <summary>
            ''' Gives typed access to two stored-procedure result tables held in the DsProGenGST
            ''' data set. The e-invoice row type offers IsXNull tests and SetXNull clearers, mostly
            ''' in pairs per column. Each test asks DataRow.IsNull. Each clearer writes DBNull.Value
            ''' through the row indexer, so every clear follows the normal DataRow rules for edits,
            ''' events, constraints and row state. The credit-note row type casts its table once
            ''' when it is built and keeps it in a field. It exposes string properties whose getters
            ''' cast the cell and rethrow a failed cast as StrongTypingException. Call the matching
            ''' null test before any typed read, because reading a null cell throws instead of
            ''' returning a default.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Sub SetBillingEndNull()
                ' Clearing stores DBNull. After this, DataRow.IsNull reports True for the column,
                ' and a typed String getter for it throws StrongTypingException instead of
                ' returning a value.
                Me(Me.tablesp_GenerateEInvoice.BillingEndColumn) = System.Convert.DBNull
            End Sub

            ''' <summary>
            ''' Returns True only when the Status cell holds DBNull. A Status cell holding an empty
            ''' string reports False, so an empty status and a missing status stay distinct for
            ''' callers.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Function IsStatusNull() As Boolean
                ' IsNull checks the current row version. Callers should test here before reading a
                ' typed property, because a DBNull cell cannot be cast to the property's type.
                Return Me.IsNull(Me.tablesp_GenerateEInvoice.StatusColumn)
            End Function

            ''' <summary>
            ''' Pairs with IsStatusNull. After this call succeeds, IsStatusNull returns True until
            ''' some later assignment puts a non-null value back into the Status column.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Sub SetStatusNull()
                ' If the column disallows DBNull, this write throws NoNullAllowedException and the
                ' cell keeps its previous value.
                Me(Me.tablesp_GenerateEInvoice.StatusColumn) = System.Convert.DBNull
            End Sub

            ''' <summary>
            ''' Applies the same DBNull test as IsStatusNull, but to the ReturnMsg column. The two
            ''' results are independent: a row can carry a status with no message, or a message with
            ''' no status.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Function IsReturnMsgNull() As Boolean
                ' DataRow.IsNull reads the row's default version. During an open BeginEdit that is
                ' the proposed record, so a SetReturnMsgNull made inside the edit already shows as
                ' null here before EndEdit.
                Return Me.IsNull(Me.tablesp_GenerateEInvoice.ReturnMsgColumn)
            End Function

            ''' <summary>
            ''' Clears only the ReturnMsg cell. Status, ErrorNo and the other cells of the row keep
            ''' whatever they held before the call.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Sub SetReturnMsgNull()
                ' Outside BeginEdit the change applies at once and raises ColumnChanging and
                ' ColumnChanged. Inside an edit it is only a proposed value until EndEdit, and
                ' CancelEdit discards it.
                Me(Me.tablesp_GenerateEInvoice.ReturnMsgColumn) = System.Convert.DBNull
            End Sub

            ''' <summary>
            ''' True means the ErrorNo cell holds DBNull, not that the number is zero. For example,
            ''' a row whose ErrorNo holds 0 makes this return False, while a row where the procedure
            ''' returned no ErrorNo returns True.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Function IsErrorNoNull() As Boolean
                ' A row that is Deleted has no current version. Reading or clearing any column on
                ' it throws DeletedRowInaccessibleException rather than returning a result.
                Return Me.IsNull(Me.tablesp_GenerateEInvoice.ErrorNoColumn)
            End Function

            ''' <summary>
            ''' A ColumnChanging handler attached to the table can replace the proposed value, so
            ''' the stored result is whatever that handler leaves in ProposedValue after DBNull is
            ''' offered.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Sub SetErrorNoNull()
                ' Clearing marks an unchanged row as Modified. A later AcceptChanges or GetChanges
                ' therefore treats this null as an edit, not as the original value.
                Me(Me.tablesp_GenerateEInvoice.ErrorNoColumn) = System.Convert.DBNull
            End Sub

            ''' <summary>
            ''' Uses the same DBNull test as the other IsXNull methods, applied to SourceSystem.
            ''' Call it before reading SourceSystem through a typed getter.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Function IsSourceSystemNull() As Boolean
                Return Me.IsNull(Me.tablesp_GenerateEInvoice.SourceSystemColumn)
            End Function

            ''' <summary>
            ''' A primary-key column cannot allow DBNull. If SourceSystem is part of the table's
            ''' key, this call throws instead of clearing, and the row keeps its old value.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Sub SetSourceSystemNull()
                Me(Me.tablesp_GenerateEInvoice.SourceSystemColumn) = System.Convert.DBNull
            End Sub

            ''' <summary>
            ''' EntityCode and BranchCode are tested separately. A row can have one of them null
            ''' while the other holds a code.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Function IsEntityCodeNull() As Boolean
                Return Me.IsNull(Me.tablesp_GenerateEInvoice.EntityCodeColumn)
            End Function

            ''' <summary>
            ''' Clears EntityCode alone. No related code column, such as BranchCode, is cleared with
            ''' it.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Sub SetEntityCodeNull()
                Me(Me.tablesp_GenerateEInvoice.EntityCodeColumn) = System.Convert.DBNull
            End Sub

            ''' <summary>
            ''' Reports True when BranchCode holds DBNull in the row's default version, which is the
            ''' proposed value while an edit is open.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Function IsBranchCodeNull() As Boolean
                Return Me.IsNull(Me.tablesp_GenerateEInvoice.BranchCodeColumn)
            End Function

            ''' <summary>
            ''' If BranchCode is marked ReadOnly and the row already belongs to the table, this
            ''' write throws ReadOnlyException and the cell stays as it was.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Sub SetBranchCodeNull()
                Me(Me.tablesp_GenerateEInvoice.BranchCodeColumn) = System.Convert.DBNull
            End Sub

            ''' <summary>
            ''' Returns True only for DBNull. Any stored flag value, including one that reads as
            ''' false or empty, reports False.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Function IsEInvoiceFlagNull() As Boolean
                Return Me.IsNull(Me.tablesp_GenerateEInvoice.EInvoiceFlagColumn)
            End Function

            ''' <summary>
            ''' After this clear, a typed read of EInvoiceFlag throws StrongTypingException until a
            ''' value is assigned again. Test IsEInvoiceFlagNull first.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Sub SetEInvoiceFlagNull()
                Me(Me.tablesp_GenerateEInvoice.EInvoiceFlagColumn) = System.Convert.DBNull
            End Sub

            ''' <summary>
            ''' Tests the ProductCode cell in the same way as the other code columns of this row.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Function IsProductCodeNull() As Boolean
                Return Me.IsNull(Me.tablesp_GenerateEInvoice.ProductCodeColumn)
            End Function

            ''' <summary>
            ''' Clearing ProductCode leaves TrnCode and the other code columns unchanged. Each
            ''' clearer touches exactly one cell.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Sub SetProductCodeNull()
                Me(Me.tablesp_GenerateEInvoice.ProductCodeColumn) = System.Convert.DBNull
            End Sub

            ''' <summary>
            ''' Checks TrnCode on its own. A null TrnCode does not imply that ProductCode is null,
            ''' or the reverse.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Function IsTrnCodeNull() As Boolean
                Return Me.IsNull(Me.tablesp_GenerateEInvoice.TrnCodeColumn)
            End Function

            ''' <summary>
            ''' A column defined by an Expression is computed and read-only. If TrnCode were such a
            ''' column, writing DBNull here would throw instead of clearing.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Sub SetTrnCodeNull()
                Me(Me.tablesp_GenerateEInvoice.TrnCodeColumn) = System.Convert.DBNull
            End Sub

            ''' <summary>
            ''' Reports whether UserID holds DBNull. KeyInBy is a separate column and is not
            ''' consulted, even though both can identify a user.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Function IsUserIDNull() As Boolean
                Return Me.IsNull(Me.tablesp_GenerateEInvoice.UserIDColumn)
            End Function

            ''' <summary>
            ''' Clears UserID only. KeyInBy and KeyInDate keep their values.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Sub SetUserIDNull()
                Me(Me.tablesp_GenerateEInvoice.UserIDColumn) = System.Convert.DBNull
            End Sub

            ''' <summary>
            ''' Checks only the unnumbered DefaultNo column. Each numbered DefaultNo column has its
            ''' own IsDefaultNoNNull method further down.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Function IsDefaultNoNull() As Boolean
                Return Me.IsNull(Me.tablesp_GenerateEInvoice.DefaultNoColumn)
            End Function

            ''' <summary>
            ''' After this clear, IsDefaultNoNull returns True, while DefaultDt and DefaultAmt keep
            ''' their cells.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Sub SetDefaultNoNull()
                Me(Me.tablesp_GenerateEInvoice.DefaultNoColumn) = System.Convert.DBNull
            End Sub

            ''' <summary>
            ''' True means DefaultDt has no date at all. A stored date, even DateTime.MinValue,
            ''' reports False.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Function IsDefaultDtNull() As Boolean
                Return Me.IsNull(Me.tablesp_GenerateEInvoice.DefaultDtColumn)
            End Function

            ''' <summary>
            ''' Clears DefaultDt. A typed date read of this column then throws rather than yielding
            ''' a default date.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Sub SetDefaultDtNull()
                Me(Me.tablesp_GenerateEInvoice.DefaultDtColumn) = System.Convert.DBNull
            End Sub

            ''' <summary>
            ''' A stored amount of 0 reports False. Only DBNull gives True, so a zero amount and a
            ''' missing amount stay distinct.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Function IsDefaultAmtNull() As Boolean
                Return Me.IsNull(Me.tablesp_GenerateEInvoice.DefaultAmtColumn)
            End Function

            ''' <summary>
            ''' On an Added row the state stays Added after this clear. Only an Unchanged row moves
            ''' to Modified.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Sub SetDefaultAmtNull()
                Me(Me.tablesp_GenerateEInvoice.DefaultAmtColumn) = System.Convert.DBNull
            End Sub

            <DebuggerNonUserCodeAttribute(), _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Function IsDefaultNo2Null() As Boolean
                ' DefaultNo, DefaultNo1 through DefaultNo6 and DefaultNo2 are distinct columns.
                ' Checking or clearing one never touches the others.
                Return Me.IsNull(Me.tablesp_GenerateEInvoice.DefaultNo2Column)
            End Function

            ''' <summary>
            ''' Clears DefaultNo2 alone. DefaultNo and the other numbered DefaultNo columns keep
            ''' their values.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Sub SetDefaultNo2Null()
                Me(Me.tablesp_GenerateEInvoice.DefaultNo2Column) = System.Convert.DBNull
            End Sub

            ''' <summary>
            ''' DefaultDt2 is tested separately from DefaultDt. Each date column can be null
            ''' independently.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Function IsDefaultDt2Null() As Boolean
                Return Me.IsNull(Me.tablesp_GenerateEInvoice.DefaultDt2Column)
            End Function

            ''' <summary>
            ''' After this call, IsDefaultDt2Null returns True. IsDefaultDtNull is not affected.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Sub SetDefaultDt2Null()
                Me(Me.tablesp_GenerateEInvoice.DefaultDt2Column) = System.Convert.DBNull
            End Sub

            ''' <summary>
            ''' DefaultAmt2 is independent of DefaultAmt. For example, when DefaultAmt holds 0 and
            ''' DefaultAmt2 is null, IsDefaultAmtNull returns False and IsDefaultAmt2Null returns
            ''' True.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Function IsDefaultAmt2Null() As Boolean
                Return Me.IsNull(Me.tablesp_GenerateEInvoice.DefaultAmt2Column)
            End Function

            ''' <summary>
            ''' Clears DefaultAmt2 only. The unnumbered DefaultAmt cell is left as it was.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Sub SetDefaultAmt2Null()
                Me(Me.tablesp_GenerateEInvoice.DefaultAmt2Column) = System.Convert.DBNull
            End Sub

            ''' <summary>
            ''' Checks KeyInBy by itself. Use IsKeyInDateNull for the matching date.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Function IsKeyInByNull() As Boolean
                Return Me.IsNull(Me.tablesp_GenerateEInvoice.KeyInByColumn)
            End Function

            ''' <summary>
            ''' Clears KeyInBy. KeyInDate is not cleared with it, so the row can end up with a date
            ''' but no KeyInBy value.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Sub SetKeyInByNull()
                Me(Me.tablesp_GenerateEInvoice.KeyInByColumn) = System.Convert.DBNull
            End Sub

            ''' <summary>
            ''' Returns True only when KeyInDate holds DBNull. Any stored date reports False.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Function IsKeyInDateNull() As Boolean
                Return Me.IsNull(Me.tablesp_GenerateEInvoice.KeyInDateColumn)
            End Function

            ''' <summary>
            ''' To leave both KeyInBy and KeyInDate empty, call both clearers. This one touches only
            ''' the date.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Sub SetKeyInDateNull()
                Me(Me.tablesp_GenerateEInvoice.KeyInDateColumn) = System.Convert.DBNull
            End Sub

            ''' <summary>
            ''' Tests DefaultNo1, which is a separate column from the unnumbered DefaultNo.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Function IsDefaultNo1Null() As Boolean
                Return Me.IsNull(Me.tablesp_GenerateEInvoice.DefaultNo1Column)
            End Function

            ''' <summary>
            ''' Clears DefaultNo1 without touching DefaultNo or DefaultNo2 through DefaultNo6.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Sub SetDefaultNo1Null()
                Me(Me.tablesp_GenerateEInvoice.DefaultNo1Column) = System.Convert.DBNull
            End Sub

            ''' <summary>
            ''' Same DBNull test, applied to DefaultNo3.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Function IsDefaultNo3Null() As Boolean
                Return Me.IsNull(Me.tablesp_GenerateEInvoice.DefaultNo3Column)
            End Function

            ''' <summary>
            ''' Clears DefaultNo3 only.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Sub SetDefaultNo3Null()
                Me(Me.tablesp_GenerateEInvoice.DefaultNo3Column) = System.Convert.DBNull
            End Sub

            ''' <summary>
            ''' Same DBNull test, applied to DefaultNo4.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Function IsDefaultNo4Null() As Boolean
                Return Me.IsNull(Me.tablesp_GenerateEInvoice.DefaultNo4Column)
            End Function

            ''' <summary>
            ''' Clears DefaultNo4 only. The other numbered columns keep their values.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Sub SetDefaultNo4Null()
                Me(Me.tablesp_GenerateEInvoice.DefaultNo4Column) = System.Convert.DBNull
            End Sub

            ''' <summary>
            ''' Same DBNull test, applied to DefaultNo5.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Function IsDefaultNo5Null() As Boolean
                Return Me.IsNull(Me.tablesp_GenerateEInvoice.DefaultNo5Column)
            End Function

            ''' <summary>
            ''' Clears DefaultNo5 only.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Sub SetDefaultNo5Null()
                Me(Me.tablesp_GenerateEInvoice.DefaultNo5Column) = System.Convert.DBNull
            End Sub

            ''' <summary>
            ''' Same DBNull test, applied to DefaultNo6, the highest-numbered DefaultNo column in
            ''' this row.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Function IsDefaultNo6Null() As Boolean
                Return Me.IsNull(Me.tablesp_GenerateEInvoice.DefaultNo6Column)
            End Function

            ''' <summary>
            ''' Clears DefaultNo6 only. Like every clearer here, it raises the table's column-change
            ''' events when no edit is open.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Sub SetDefaultNo6Null()
                Me(Me.tablesp_GenerateEInvoice.DefaultNo6Column) = System.Convert.DBNull
            End Sub

            ''' <summary>
            ''' Checks EInvoiceType2 by itself. No column without the 2 suffix is consulted here.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Function IsEInvoiceType2Null() As Boolean
                Return Me.IsNull(Me.tablesp_GenerateEInvoice.EInvoiceType2Column)
            End Function

            ''' <summary>
            ''' Clears EInvoiceType2. A typed read of it then throws until a new value is set.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Sub SetEInvoiceType2Null()
                Me(Me.tablesp_GenerateEInvoice.EInvoiceType2Column) = System.Convert.DBNull
            End Sub

            ''' <summary>
            ''' Returns True when BuyerBankAccountNo2 holds DBNull. An empty account string reports
            ''' False.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Function IsBuyerBankAccountNo2Null() As Boolean
                Return Me.IsNull(Me.tablesp_GenerateEInvoice.BuyerBankAccountNo2Column)
            End Function

            <DebuggerNonUserCodeAttribute(), _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Sub SetBuyerBankAccountNo2Null()
                ' Only the BuyerBankAccountNo2 column is affected. Any other buyer bank account
                ' column in the table keeps its value.
                Me(Me.tablesp_GenerateEInvoice.BuyerBankAccountNo2Column) = System.Convert.DBNull
            End Sub

            ''' <summary>
            ''' Supplier and buyer bank account columns are independent. A null supplier account
            ''' says nothing about the buyer account.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Function IsSupplierBankAccountNo2Null() As Boolean
                Return Me.IsNull(Me.tablesp_GenerateEInvoice.SupplierBankAccountNo2Column)
            End Function

            ''' <summary>
            ''' Clears SupplierBankAccountNo2 only. BuyerBankAccountNo2 is untouched.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Sub SetSupplierBankAccountNo2Null()
                Me(Me.tablesp_GenerateEInvoice.SupplierBankAccountNo2Column) = System.Convert.DBNull
            End Sub

            ''' <summary>
            ''' Tests EInvoiceCode2 for DBNull, separately from EInvoiceType2.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Function IsEInvoiceCode2Null() As Boolean
                Return Me.IsNull(Me.tablesp_GenerateEInvoice.EInvoiceCode2Column)
            End Function

            ''' <summary>
            ''' Clears EInvoiceCode2. EInvoiceType2 keeps its value.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Sub SetEInvoiceCode2Null()
                Me(Me.tablesp_GenerateEInvoice.EInvoiceCode2Column) = System.Convert.DBNull
            End Sub

            ''' <summary>
            ''' Returns True when OriEInvoiceRefNo2 has no value. A reference stored as an empty
            ''' string reports False.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Function IsOriEInvoiceRefNo2Null() As Boolean
                Return Me.IsNull(Me.tablesp_GenerateEInvoice.OriEInvoiceRefNo2Column)
            End Function

            ''' <summary>
            ''' Clears OriEInvoiceRefNo2. Outside an edit, the row state changes at once, as with
            ''' the other clearers.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Sub SetOriEInvoiceRefNo2Null()
                Me(Me.tablesp_GenerateEInvoice.OriEInvoiceRefNo2Column) = System.Convert.DBNull
            End Sub

            ''' <summary>
            ''' BuyerCity2, BuyerState2 and BuyerCountry2 are separate columns, each with its own
            ''' test and clearer.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Function IsBuyerCity2Null() As Boolean
                Return Me.IsNull(Me.tablesp_GenerateEInvoice.BuyerCity2Column)
            End Function

            ''' <summary>
            ''' Clears BuyerCity2 only. State and country stay as they are.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Sub SetBuyerCity2Null()
                Me(Me.tablesp_GenerateEInvoice.BuyerCity2Column) = System.Convert.DBNull
            End Sub

            ''' <summary>
            ''' Tests BuyerState2 without looking at the city or the country.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Function IsBuyerState2Null() As Boolean
                Return Me.IsNull(Me.tablesp_GenerateEInvoice.BuyerState2Column)
            End Function

            ''' <summary>
            ''' Clears BuyerState2 only.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Sub SetBuyerState2Null()
                Me(Me.tablesp_GenerateEInvoice.BuyerState2Column) = System.Convert.DBNull
            End Sub

            ''' <summary>
            ''' Tests BuyerCountry2, the last of the three buyer address columns.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Function IsBuyerCountry2Null() As Boolean
                Return Me.IsNull(Me.tablesp_GenerateEInvoice.BuyerCountry2Column)
            End Function

            ''' <summary>
            ''' Clears BuyerCountry2 only. To empty the whole buyer address, call all three
            ''' clearers.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Sub SetBuyerCountry2Null()
                Me(Me.tablesp_GenerateEInvoice.BuyerCountry2Column) = System.Convert.DBNull
            End Sub
        End Class

        Partial Public Class sp_GenerateCreditNoteRow
            Inherits DataRow

            ''' <summary>
            ''' DataRowBuilder has no public constructor, so this constructor runs only when the
            ''' DataTable itself creates a row, for example during NewRow or while rows are loaded.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Friend Sub New(ByVal rb As DataRowBuilder)
                ' The base constructor must run first. It binds the row to its table through the
                ' builder, and Me.Table has no meaningful value until it returns.
                MyBase.New(rb)
                ' The cast throws InvalidCastException if the builder's table is not an
                ' sp_GenerateCreditNoteDataTable. Friend access keeps callers outside this
                ' assembly from building rows directly.
                Me.tablesp_GenerateCreditNote = CType(Me.Table, sp_GenerateCreditNoteDataTable)
            End Sub

            ''' <summary>
            ''' The cast uses Visual Basic's Object-to-String conversion, which throws
            ''' InvalidCastException for DBNull. That exception is what sends a null cell into the
            ''' Catch block.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Property qEInvoiceID() As String
                Get
                    ' The getter never returns Nothing for a null cell. A DBNull value fails the
                    ' cast and is turned into an exception below.
                    Try
                        ' Returns the current version of the cell. A pending proposed value from
                        ' an open edit is not what this returns once the edit is cancelled.
                        Return CType(Me(Me.tablesp_GenerateCreditNote.qEInvoiceIDColumn), String)
                    Catch e As InvalidCastException
                        ' The original InvalidCastException is kept as the inner exception. The
                        ' message always says DBNull, even though any failed cast of the stored
                        ' value lands here.
                        Throw New StrongTypingException("The value for column 'qEInvoiceID' in table 'sp_GenerateCreditNote' is DBNull.", e)
                    End Try
                End Get
                Set(ByVal value As String)
                    ' The setter writes the string as given, without trimming or other checks. An
                    ' empty string is stored as an empty string, not as DBNull, so IsNull stays
                    ' False for it.
                    Me(Me.tablesp_GenerateCreditNote.qEInvoiceIDColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' Uses the column object cached on the typed table rather than a name lookup, so a
            ''' renamed column cannot silently point this property elsewhere.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Property SupplierName() As String
                Get
                    Try
                        ' Same DBNull rule as qEInvoiceID. Test the SupplierName column with
                        ' IsNull before reading it wherever the procedure can leave the name
                        ' empty.
                        Return CType(Me(Me.tablesp_GenerateCreditNote.SupplierNameColumn), String)
                    Catch e As InvalidCastException
                        ' StrongTypingException derives from DataException, so a caller that
                        ' catches DataException also catches this null-read failure.
                        Throw New StrongTypingException("The value for column 'SupplierName' in table 'sp_GenerateCreditNote' is DBNull.", e)
                    End Try
                End Get
                Set(ByVal value As String)
                    ' Outside an edit, this assignment raises the table's column-change events at
                    ' once and moves an Unchanged row to Modified.
                    Me(Me.tablesp_GenerateCreditNote.SupplierNameColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' BuyerName follows SupplierName in how it is read, written and how it fails.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Property BuyerName() As String
                Get
                    Try
                        ' Same DBNull rule as the supplier name. Buyer and supplier columns are
                        ' independent, so one being null says nothing about the other.
                        Return CType(Me(Me.tablesp_GenerateCreditNote.BuyerNameColumn), String)
                    Catch e As InvalidCastException
                        ' The original cast exception stays available as the inner exception for
                        ' diagnosis.
                        Throw New StrongTypingException("The value for column 'BuyerName' in table 'sp_GenerateCreditNote' is DBNull.", e)
                    End Try
                End Get
                Set(ByVal value As String)
                    ' Writes BuyerName through the row indexer. The SupplierName cell is not
                    ' affected.
                    Me(Me.tablesp_GenerateCreditNote.BuyerNameColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' Reads and writes SupplierTIN as a string through the row indexer on the cached table
            ''' column.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Property SupplierTIN() As String
                Get
                    Try
                        ' Same DBNull rule as the other properties. SupplierTIN is a plain string
                        ' column here, and no format is checked when it is read or written.
                        Return CType(Me(Me.tablesp_GenerateCreditNote.SupplierTINColumn), String)
                    Catch e As InvalidCastException
                        ' Thrown for a null SupplierTIN. Test the row with IsNull on
                        ' SupplierTINColumn before reading.
                        Throw New StrongTypingException("The value for column 'SupplierTIN' in table 'sp_GenerateCreditNote' is DBNull.", e)
                    End Try
                End Get
                Set(ByVal value As String)
                    ' If the column has a MaxLength, a longer value is rejected by the DataColumn
                    ' with an ArgumentException and the old value is kept.
                    Me(Me.tablesp_GenerateCreditNote.SupplierTINColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' SupplierIDType is exposed as plain text. Nothing in this row restricts its values.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Property SupplierIDType() As String
                Get
                    Try
                        ' SupplierIDType is read as an independent string. Nothing in this row
                        ' ties its value to SupplierIC or SupplierTIN.
                        Return CType(Me(Me.tablesp_GenerateCreditNote.SupplierIDTypeColumn), String)
                    Catch e As InvalidCastException
                        ' Same wrapping of a failed cast as in the other getters of this row.
                        Throw New StrongTypingException("The value for column 'SupplierIDType' in table 'sp_GenerateCreditNote' is DBNull.", e)
                    End Try
                End Get
                Set(ByVal value As String)
                    ' No cross-check against SupplierIC or SupplierTIN happens on write.
                    Me(Me.tablesp_GenerateCreditNote.SupplierIDTypeColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' SupplierIC is read and written independently of SupplierTIN and SupplierIDType.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Property SupplierIC() As String
                Get
                    Try
                        ' Same DBNull rule. SupplierIC is a separate column from SupplierTIN, so
                        ' either can be null while the other holds a value.
                        Return CType(Me(Me.tablesp_GenerateCreditNote.SupplierICColumn), String)
                    Catch e As InvalidCastException
                        ' Thrown when SupplierIC is DBNull, even if SupplierTIN holds a value.
                        Throw New StrongTypingException("The value for column 'SupplierIC' in table 'sp_GenerateCreditNote' is DBNull.", e)
                    End Try
                End Get
                Set(ByVal value As String)
                    ' Writes SupplierIC. It raises column events and, on a read-only column, fails
                    ' like the other setters.
                    Me(Me.tablesp_GenerateCreditNote.SupplierICColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' Exposes SupplierSSTNo as a nullable-in-storage string that can only be read safely
            ''' after a null test.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Property SupplierSSTNo() As String
                Get
                    Try
                        ' Same DBNull rule. A supplier without an SST number shows up here as an
                        ' exception, not as an empty string, unless the procedure returns an empty
                        ' string.
                        Return CType(Me(Me.tablesp_GenerateCreditNote.SupplierSSTNoColumn), String)
                    Catch e As InvalidCastException
                        ' Thrown for a null SupplierSSTNo. It inherits from DataException, like
                        ' the other getter failures.
                        Throw New StrongTypingException("The value for column 'SupplierSSTNo' in table 'sp_GenerateCreditNote' is DBNull.", e)
                    End Try
                End Get
                Set(ByVal value As String)
                    ' Stores the given SST number as it is. An empty string is kept as text, not
                    ' as DBNull.
                    Me(Me.tablesp_GenerateCreditNote.SupplierSSTNoColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' SupplierTourismTaxNo follows the same read, write and failure pattern as the other
            ''' string properties of this row.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Property SupplierTourismTaxNo() As String
                Get
                    ' Catches only InvalidCastException. Any other exception from the indexer,
                    ' such as reading a deleted row, passes through unchanged.
                    Try
                        ' Same DBNull rule as the other string properties of this row.
                        Return CType(Me(Me.tablesp_GenerateCreditNote.SupplierTourismTaxNoColumn), String)
                    Catch e As InvalidCastException
                        ' The message is split across two literals only for line length. Joined,
                        ' it reads "is DBNull." like the messages above.
                        Throw New StrongTypingException("The value for column 'SupplierTourismTaxNo' in table 'sp_GenerateCreditNote' is DBN" & _
                                "ull.", e)
                    End Try
                End Get
                Set(ByVal value As String)
                    ' Writes through unchanged, with the same edit, event and constraint behaviour
                    ' as the other setters in this row.
                    Me(Me.tablesp_GenerateCreditNote.SupplierTourismTaxNoColumn) = value
                End Set
            End Property

        End Class

    End Class

End Namespace
