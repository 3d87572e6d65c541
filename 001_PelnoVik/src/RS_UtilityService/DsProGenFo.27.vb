Option Strict Off
Option Explicit On

Imports System.ServiceModel
Imports System.Xml.Serialization


Namespace RS_UtilityService
    
    Partial Public Class DsProGenFo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class SELDALIX_MstClient2Row
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' This stores DBNull.Value, not Nothing. Writing through the indexer raises the
            ''' table's ColumnChanging and ColumnChanged events. Outside an edit, it also moves an
            ''' Unchanged row to Modified, so GetChanges picks up the cleared column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetFatcaNFFENull()
                ' This throws NoNullAllowedException when the column's AllowDBNull is False. It
                ' throws ReadOnlyException when the column is ReadOnly, and
                ' DeletedRowInaccessibleException when the row is deleted.
                Me(Me.tableSELDALIX_MstClient2.FatcaNFFEColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' This returns True only for DBNull.Value. An empty string, a zero or any other stored
            ''' value counts as present and returns False. Callers that treat blanks as missing must
            ''' test for them separately.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsFatcaPFFINull() As Boolean
                ' On a deleted row this throws DeletedRowInaccessibleException, because the
                ' default row version no longer exists. On a row removed from its table it throws
                ' RowNotInTableException. When looping over rows that may be deleted, check
                ' RowState before calling any Is...Null method.
                Return Me.IsNull(Me.tableSELDALIX_MstClient2.FatcaPFFIColumn)
            End Function
            
            ''' <summary>
            ''' Inside BeginEdit, the DBNull goes to the Proposed version. IsFatcaPFFINull reports
            ''' True at once, but RowState stays as it was until EndEdit, and CancelEdit brings the
            ''' earlier value back.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetFatcaPFFINull()
                ' A ColumnChanged handler on the table runs after the store, so it already sees
                ' DBNull here and can read the cleared state back through IsFatcaPFFINull.
                Me(Me.tableSELDALIX_MstClient2.FatcaPFFIColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' DBNull.Value is an object and not Nothing. An Is Nothing test on the raw indexer
            ''' value therefore never detects a cleared column, so use this method instead.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsFatcaMFIGIINNull() As Boolean
                ' The column is passed as a DataColumn object rather than by name, so no string
                ' lookup runs. IsNull reads the row's default version, which is the Proposed value
                ' during an open edit and the Current value otherwise.
                Return Me.IsNull(Me.tableSELDALIX_MstClient2.FatcaMFIGIINColumn)
            End Function
            
            ''' <summary>
            ''' It writes DBNull, not the column's DefaultValue. A caller that wants the default
            ''' back must assign DefaultValue explicitly, because clearing and resetting are
            ''' different results.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetFatcaMFIGIINNull()
                ' Clearing a column that already holds DBNull still runs the full write.
                ' ColumnChanging and ColumnChanged fire again, and an Unchanged row still becomes
                ' Modified, because the row does not compare the old value with the new one.
                Me(Me.tableSELDALIX_MstClient2.FatcaMFIGIINColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' To learn whether the FFI GIIN was null before the pending changes, call the base
            ''' IsNull with DataRowVersion.Original, since this method reads only the default
            ''' version. An Added row has no Original version, so on such a row that call throws
            ''' VersionNotFoundException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsFatcaFFIGIINNull() As Boolean
                ' This pairs with SetFatcaFFIGIINNull. After the setter succeeds on a live row,
                ' this returns True until a value is written again or RejectChanges restores the
                ' earlier one.
                Return Me.IsNull(Me.tableSELDALIX_MstClient2.FatcaFFIGIINColumn)
            End Function
            
            ''' <summary>
            ''' Each Set...Null method clears exactly one column. Clearing the FFI GIIN leaves the
            ''' MFI, RFI and CFI GIIN columns unchanged.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetFatcaFFIGIINNull()
                ' On a row in Added state the write stores DBNull and the state stays Added. On a
                ' row from NewRow that is not yet in the table, the state stays Detached, and the
                ' row appears in no change set until it is added.
                Me(Me.tableSELDALIX_MstClient2.FatcaFFIGIINColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Under late binding, CStr on the raw indexer value throws InvalidCastException when
            ''' the column holds DBNull. Call this test before converting the value to a string.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsFatcaRFIGIINNull() As Boolean
                Return Me.IsNull(Me.tableSELDALIX_MstClient2.FatcaRFIGIINColumn)
            End Function
            
            ''' <summary>
            ''' Outside an edit, the indexer write ends with an implicit EndEdit. After the column
            ''' events, that EndEdit raises the table's RowChanging and RowChanged events with
            ''' DataRowAction.Change.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetFatcaRFIGIINNull()
                Me(Me.tableSELDALIX_MstClient2.FatcaRFIGIINColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Convert.DBNull and DBNull.Value are the same single instance. For ordinary column
            ''' types, testing the raw value with Is DBNull.Value therefore gives the same answer as
            ''' this method.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsFatcaCFIGIINNull() As Boolean
                Return Me.IsNull(Me.tableSELDALIX_MstClient2.FatcaCFIGIINColumn)
            End Function
            
            ''' <summary>
            ''' A DataView sorted on this column moves the row at once. In an ascending sort DBNull
            ''' comes first, so the values "B", DBNull and "A" sort as DBNull, "A", "B".
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetFatcaCFIGIINNull()
                Me(Me.tableSELDALIX_MstClient2.FatcaCFIGIINColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' A row from NewRow starts with the column's DefaultValue. On a fresh row this
            ''' therefore returns True only when that default is DBNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsFatcaExBONull() As Boolean
                Return Me.IsNull(Me.tableSELDALIX_MstClient2.FatcaExBOColumn)
            End Function
            
            ''' <summary>
            ''' If a DataView filters on this column, for example with a filter of the form
            ''' "ColumnName IS NULL", the cleared row enters or leaves that view as soon as the
            ''' write completes.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetFatcaExBONull()
                Me(Me.tableSELDALIX_MstClient2.FatcaExBOColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' W8BEN and W8BENE are distinct columns with similar names. A null here does not imply
            ''' anything about IsFatcaW8BENENull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsFatcaW8BENNull() As Boolean
                Return Me.IsNull(Me.tableSELDALIX_MstClient2.FatcaW8BENColumn)
            End Function
            
            ''' <summary>
            ''' An expression column that refers to this column is recomputed after the write. In an
            ''' expression such as A + B, a DBNull operand makes the whole result DBNull, so the
            ''' derived column is cleared as well.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetFatcaW8BENNull()
                Me(Me.tableSELDALIX_MstClient2.FatcaW8BENColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' DataTable.Select with a filter of the form "ColumnName IS NULL" matches the rows for
            ''' which this returns True. The expression function IsNull(ColumnName, replacement)
            ''' puts the replacement in place of DBNull for those same rows.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsFatcaW8BENENull() As Boolean
                Return Me.IsNull(Me.tableSELDALIX_MstClient2.FatcaW8BENEColumn)
            End Function
            
            ''' <summary>
            ''' The write changes the table's shared record storage and its indexes. If other
            ''' threads read or write rows of the same table at the same time, the callers must lock
            ''' around these calls themselves.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetFatcaW8BENENull()
                Me(Me.tableSELDALIX_MstClient2.FatcaW8BENEColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' The method only reads and changes nothing. Calling it any number of times, in any
            ''' order with the other Is...Null methods, gives the same answer until a write happens.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsFatcaW9Null() As Boolean
                Return Me.IsNull(Me.tableSELDALIX_MstClient2.FatcaW9Column)
            End Function
            
            ''' <summary>
            ''' If this column is the parent side of a foreign-key constraint whose update rule
            ''' cascades, clearing it also writes DBNull into the matching child rows. Each child
            ''' row then raises its own events.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetFatcaW9Null()
                Me(Me.tableSELDALIX_MstClient2.FatcaW9Column) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' If the column holds dates, a placeholder such as DateTime.MinValue that a caller
            ''' wrote instead of a blank is a stored value, so this returns False. Under late
            ''' binding, CDate on the raw DBNull value throws InvalidCastException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsFatcaSignedDateNull() As Boolean
                Return Me.IsNull(Me.tableSELDALIX_MstClient2.FatcaSignedDateColumn)
            End Function
            
            ''' <summary>
            ''' No other FATCA column is cleared with the signed date, so a row can still show
            ''' W8BEN, W8BENE or W9 entries with no date.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetFatcaSignedDateNull()
                Me(Me.tableSELDALIX_MstClient2.FatcaSignedDateColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Every Is...Null method in this class makes a single call to the base IsNull with a
            ''' column taken from the typed table field. Each answer therefore reflects only its own
            ''' column and never a group of columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsFatcaRptAccNull() As Boolean
                Return Me.IsNull(Me.tableSELDALIX_MstClient2.FatcaRptAccColumn)
            End Function
            
            ''' <summary>
            ''' Every Set...Null method in this class is a single indexer write of Convert.DBNull
            ''' with no check beforehand. The exceptions and events a caller sees all come from the
            ''' base DataRow and the table's handlers.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetFatcaRptAccNull()
                Me(Me.tableSELDALIX_MstClient2.FatcaRptAccColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' DebuggerNonUserCode makes the debugger, when set to Just My Code, step over these
            ''' methods. An exception raised by the indexer then shows up at the caller's line.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsNFTFNull() As Boolean
                Return Me.IsNull(Me.tableSELDALIX_MstClient2.NFTFColumn)
            End Function
            
            ''' <summary>
            ''' Once this runs on an Unchanged row, the owning data set's HasChanges() returns True.
            ''' Code that decides whether to save by checking HasChanges will then see a pending
            ''' change.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetNFTFNull()
                Me(Me.tableSELDALIX_MstClient2.NFTFColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Inside an open BeginEdit, this reads the Proposed value. The base IsNull with
            ''' DataRowVersion.Current still reports the value from before the edit until EndEdit
            ''' runs.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsFatcaUSPortfolioNull() As Boolean
                Return Me.IsNull(Me.tableSELDALIX_MstClient2.FatcaUSPortfolioColumn)
            End Function
            
            ''' <summary>
            ''' Outside an edit, a ColumnChanging handler still sees the old value when it reads the
            ''' row, while ProposedValue holds DBNull. A handler can therefore compare the two
            ''' before anything is stored.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetFatcaUSPortfolioNull()
                Me(Me.tableSELDALIX_MstClient2.FatcaUSPortfolioColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' The three transferor banks are separate columns. A null in slot 1 says nothing about
            ''' slots 2 and 3, so a caller asking whether any transfer bank is set has to check all
            ''' three.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsBankTransferor1Null() As Boolean
                Return Me.IsNull(Me.tableSELDALIX_MstClient2.BankTransferor1Column)
            End Function
            
            ''' <summary>
            ''' Clearing slot 1 does not move the values of slots 2 and 3 down. After this call,
            ''' slot 1 can be empty while slot 2 or slot 3 still holds a bank.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetBankTransferor1Null()
                Me(Me.tableSELDALIX_MstClient2.BankTransferor1Column) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' For example, with slots 1 and 3 set and slot 2 cleared, the three tests return
            ''' False, True and False in that order. A loop that stops at the first empty slot would
            ''' miss slot 3.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsBankTransferor2Null() As Boolean
                Return Me.IsNull(Me.tableSELDALIX_MstClient2.BankTransferor2Column)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetBankTransferor2Null()
                Me(Me.tableSELDALIX_MstClient2.BankTransferor2Column) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsBankTransferor3Null() As Boolean
                Return Me.IsNull(Me.tableSELDALIX_MstClient2.BankTransferor3Column)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetBankTransferor3Null()
                Me(Me.tableSELDALIX_MstClient2.BankTransferor3Column) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' An Is...Null test followed by a read of the value is two separate steps. If a
            ''' ColumnChanging or ColumnChanged handler on another column writes this one in
            ''' between, the earlier answer no longer holds.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsReserveNull() As Boolean
                Return Me.IsNull(Me.tableSELDALIX_MstClient2.ReserveColumn)
            End Function
            
            ''' <summary>
            ''' Until AcceptChanges, RejectChanges restores the reserve value that was there before
            ''' this call. After AcceptChanges, DBNull becomes the original value and the earlier
            ''' value is gone from the row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetReserveNull()
                Me(Me.tableSELDALIX_MstClient2.ReserveColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Reserve and ReserveDate are cleared and tested on their own. A row can hold a
            ''' reserve with no date, or a date with no reserve.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsReserveDateNull() As Boolean
                Return Me.IsNull(Me.tableSELDALIX_MstClient2.ReserveDateColumn)
            End Function
            
            ''' <summary>
            ''' On a Modified row, RejectChanges restores every column of the row to its original
            ''' values, not just the date cleared here. Any other edits made to the row since the
            ''' last AcceptChanges are lost as well.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetReserveDateNull()
                Me(Me.tableSELDALIX_MstClient2.ReserveDateColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsSINull() As Boolean
                Return Me.IsNull(Me.tableSELDALIX_MstClient2.SIColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetSINull()
                Me(Me.tableSELDALIX_MstClient2.SIColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' The individual (Ind) and Cp groups of CRS columns are independent. Nothing in this
            ''' row keeps one group empty when the other is filled, so each column has to be checked
            ''' on its own.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsCRSIndClntNull() As Boolean
                Return Me.IsNull(Me.tableSELDALIX_MstClient2.CRSIndClntColumn)
            End Function
            
            ''' <summary>
            ''' To clear several columns with one row-level event and one state change, wrap the
            ''' Set...Null calls in BeginEdit and EndEdit. Without that, each call ends its own edit
            ''' and raises RowChanging and RowChanged separately.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetCRSIndClntNull()
                Me(Me.tableSELDALIX_MstClient2.CRSIndClntColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsCRSIndFrTaxResidentNull() As Boolean
                Return Me.IsNull(Me.tableSELDALIX_MstClient2.CRSIndFrTaxResidentColumn)
            End Function
            
            ''' <summary>
            ''' On a row whose state is Added, RejectChanges does not bring back a cleared value. It
            ''' removes the whole row from the table instead, so an undo of this call alone is not
            ''' possible there.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetCRSIndFrTaxResidentNull()
                Me(Me.tableSELDALIX_MstClient2.CRSIndFrTaxResidentColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsCRSIndCountryNull() As Boolean
                Return Me.IsNull(Me.tableSELDALIX_MstClient2.CRSIndCountryColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetCRSIndCountryNull()
                Me(Me.tableSELDALIX_MstClient2.CRSIndCountryColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Column errors set with SetColumnError and the row's RowError are kept apart from the
            ''' value. This test ignores them, so a row can report a non-null TIN and still carry an
            ''' error on that column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsCRSIndTINNull() As Boolean
                Return Me.IsNull(Me.tableSELDALIX_MstClient2.CRSIndTINColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetCRSIndTINNull()
                Me(Me.tableSELDALIX_MstClient2.CRSIndTINColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsCRSCpFrTaxResidentNull() As Boolean
                Return Me.IsNull(Me.tableSELDALIX_MstClient2.CRSCpFrTaxResidentColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetCRSCpFrTaxResidentNull()
                Me(Me.tableSELDALIX_MstClient2.CRSCpFrTaxResidentColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsCRSCpCountryNull() As Boolean
                Return Me.IsNull(Me.tableSELDALIX_MstClient2.CRSCpCountryColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetCRSCpCountryNull()
                Me(Me.tableSELDALIX_MstClient2.CRSCpCountryColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsCRSCpTINNull() As Boolean
                Return Me.IsNull(Me.tableSELDALIX_MstClient2.CRSCpTINColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetCRSCpTINNull()
                Me(Me.tableSELDALIX_MstClient2.CRSCpTINColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsCRSMFIGIINNull() As Boolean
                Return Me.IsNull(Me.tableSELDALIX_MstClient2.CRSMFIGIINColumn)
            End Function
            
            ''' <summary>
            ''' This clears the CRS MFI GIIN only. The FATCA MFI GIIN is a separate column, and
            ''' SetFatcaMFIGIINNull is a separate call.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetCRSMFIGIINNull()
                Me(Me.tableSELDALIX_MstClient2.CRSMFIGIINColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsCRSFFIGIINNull() As Boolean
                Return Me.IsNull(Me.tableSELDALIX_MstClient2.CRSFFIGIINColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetCRSFFIGIINNull()
                Me(Me.tableSELDALIX_MstClient2.CRSFFIGIINColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsCRSRFIGIINNull() As Boolean
                Return Me.IsNull(Me.tableSELDALIX_MstClient2.CRSRFIGIINColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetCRSRFIGIINNull()
                Me(Me.tableSELDALIX_MstClient2.CRSRFIGIINColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsCRSCFIGIINNull() As Boolean
                Return Me.IsNull(Me.tableSELDALIX_MstClient2.CRSCFIGIINColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetCRSCFIGIINNull()
                Me(Me.tableSELDALIX_MstClient2.CRSCFIGIINColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsCRSExBONull() As Boolean
                Return Me.IsNull(Me.tableSELDALIX_MstClient2.CRSExBOColumn)
            End Function
            
            ''' <summary>
            ''' Clearing the CRS ExBO leaves the FatcaExBO column as it was. A row can hold one and
            ''' not the other after this call.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetCRSExBONull()
                Me(Me.tableSELDALIX_MstClient2.CRSExBOColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' This tests only the CRS signed date. IsFatcaSignedDateNull tests a different column,
            ''' so a row may hold one signed date and not the other.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsCRSSignedDateNull() As Boolean
                Return Me.IsNull(Me.tableSELDALIX_MstClient2.CRSSignedDateColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetCRSSignedDateNull()
                Me(Me.tableSELDALIX_MstClient2.CRSSignedDateColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsCRSReasonNull() As Boolean
                Return Me.IsNull(Me.tableSELDALIX_MstClient2.CRSReasonColumn)
            End Function
            
            ''' <summary>
            ''' Only the reason is cleared. CRSReasonRemark keeps its text, so callers that clear
            ''' both must call SetCRSReasonRemarkNull as well.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetCRSReasonNull()
                Me(Me.tableSELDALIX_MstClient2.CRSReasonColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsCRSReasonRemarkNull() As Boolean
                Return Me.IsNull(Me.tableSELDALIX_MstClient2.CRSReasonRemarkColumn)
            End Function
            
            ''' <summary>
            ''' This clears the remark only, so CRSReason keeps whatever value it held.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetCRSReasonRemarkNull()
                Me(Me.tableSELDALIX_MstClient2.CRSReasonRemarkColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' The CRS column here is named RptAcct while the FATCA one is named RptAcc. They are
            ''' separate columns, and this tests only the CRS one.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsCRSRptAcctNull() As Boolean
                Return Me.IsNull(Me.tableSELDALIX_MstClient2.CRSRptAcctColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetCRSRptAcctNull()
                Me(Me.tableSELDALIX_MstClient2.CRSRptAcctColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' If the column holds Boolean values, False is a stored value and this returns False
            ''' for it. "Not null" therefore does not mean "True", and callers need both this test
            ''' and the value.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsPEPNull() As Boolean
                Return Me.IsNull(Me.tableSELDALIX_MstClient2.PEPColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetPEPNull()
                Me(Me.tableSELDALIX_MstClient2.PEPColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' This tests source_of_funds alone. Issource_of_funds_remarksNull must be called
            ''' separately, because either column can be null while the other holds a value.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Issource_of_fundsNull() As Boolean
                Return Me.IsNull(Me.tableSELDALIX_MstClient2.source_of_fundsColumn)
            End Function
            
            ''' <summary>
            ''' When the data set is written as XML for the service, a DBNull column is left out of
            ''' the row's element. In a DiffGram, a row that was Unchanged before this call still
            ''' carries the earlier value in its before section, so the receiver can see what was
            ''' cleared.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Setsource_of_fundsNull()
                Me(Me.tableSELDALIX_MstClient2.source_of_fundsColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Issource_of_funds_remarksNull() As Boolean
                Return Me.IsNull(Me.tableSELDALIX_MstClient2.source_of_funds_remarksColumn)
            End Function
            
            ''' <summary>
            ''' Only the remarks are cleared. The source_of_funds column keeps its value.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Setsource_of_funds_remarksNull()
                Me(Me.tableSELDALIX_MstClient2.source_of_funds_remarksColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsRiskProfileNull() As Boolean
                Return Me.IsNull(Me.tableSELDALIX_MstClient2.RiskProfileColumn)
            End Function
            
            ''' <summary>
            ''' A ColumnChanging handler on the table receives DBNull.Value as ProposedValue. It can
            ''' replace that value, or refuse the change by throwing, before anything is stored.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetRiskProfileNull()
                Me(Me.tableSELDALIX_MstClient2.RiskProfileColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' A DataView with RowStateFilter set to ModifiedCurrent shows a row once any
            ''' Set...Null call has moved it to Modified. The row then stays in that view until
            ''' AcceptChanges or RejectChanges runs.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsIncProvRelNull() As Boolean
                Return Me.IsNull(Me.tableSELDALIX_MstClient2.IncProvRelColumn)
            End Function
            
            ''' <summary>
            ''' If a ColumnChanged handler on the table writes to this row again, the write runs
            ''' inside the first one's event. Handlers that react to this clear should avoid
            ''' clearing the same column, or the events repeat.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetIncProvRelNull()
                Me(Me.tableSELDALIX_MstClient2.IncProvRelColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' This makes no change and raises no events. It is cheap enough to call inside loops
            ''' over Rows, provided deleted rows are filtered out first as noted on IsFatcaPFFINull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsEPFSSNull() As Boolean
                Return Me.IsNull(Me.tableSELDALIX_MstClient2.EPFSSColumn)
            End Function
            
            ''' <summary>
            ''' When this column belongs to a unique constraint or a primary key index, the table
            ''' updates that index during the write. A ColumnChanging handler that throws stops the
            ''' write before the index changes.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetEPFSSNull()
                Me(Me.tableSELDALIX_MstClient2.EPFSSColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' SI_asset_dec is a separate column from SI. Clearing or testing one has no effect on
            ''' the other.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsSI_asset_decNull() As Boolean
                Return Me.IsNull(Me.tableSELDALIX_MstClient2.SI_asset_decColumn)
            End Function
            
            ''' <summary>
            ''' The cleared value reaches other readers of the row at once, with no separate commit
            ''' step. Only AcceptChanges fixes it as the new original, and until then RejectChanges
            ''' or CancelEdit can undo it as described on the other setters.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetSI_asset_decNull()
                Me(Me.tableSELDALIX_MstClient2.SI_asset_decColumn) = Global.System.Convert.DBNull
            End Sub
        End Class
        
    End Class
    
End Namespace
