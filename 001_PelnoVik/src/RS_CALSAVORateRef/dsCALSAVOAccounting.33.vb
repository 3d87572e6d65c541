' Gives typed access to the rows of two tables in a DataSet. Each row class wraps a DataRow and
' reaches every column through a column object taken from one cached reference to its owning typed
' table. The transaction-side row here has only pairs of null tests and null setters. The
' master-side row adds a constructor, String properties for its GL code columns, and matching null
' tests and setters. A caller should test a column with its Is...Null function before using a
' String getter, because a getter that meets DBNull throws StrongTypingException rather than
' returning Nothing.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Namespace RS_CALSAVORateRef
    
    Partial Public Class dsCALSAVOAccounting
        Inherits Global.System.Data.DataSet
        
        Partial Public Class fn_GetTrnAccGLCodeRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Clears qAssestAccType by storing DBNull.Value, which DataRow uses to mark a missing
            ''' value. The method keeps the column's spelling as this table has it, which differs
            ''' from qAssetAccType in the master row below, so code handling both rows must use each
            ''' spelling as it stands. DebuggerNonUserCode lets the debugger step over this member
            ''' when only user code is debugged.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqAssestAccTypeNull()
                ' Writing through the DataRow indexer raises the table's ColumnChanging and
                ' ColumnChanged events. On an unchanged row already in a table, and outside
                ' BeginEdit, it also moves RowState to Modified, so clearing a column counts as an
                ' edit when changes are saved.
                Me(Me.tablefn_GetTrnAccGLCode.qAssestAccTypeColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Returns True only when Acc_TranSCControl holds DBNull.Value. It reads the row's
            ''' Default version, so on a row marked Deleted, DataRow.IsNull throws
            ''' DeletedRowInaccessibleException instead of answering.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsAcc_TranSCControlNull() As Boolean
                ' Passing the DataColumn itself, rather than its name, avoids a lookup by name on
                ' every call and cannot fail on a misspelled column name.
                Return Me.IsNull(Me.tablefn_GetTrnAccGLCode.Acc_TranSCControlColumn)
            End Function
            
            ''' <summary>
            ''' Storing DBNull fails with NoNullAllowedException if the table's column has
            ''' AllowDBNull set to False. So this setter works only on columns the typed table
            ''' allows to be empty.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetAcc_TranSCControlNull()
                ' Outside an edit the change applies at once; inside BeginEdit it stays a proposed
                ' value until EndEdit, and CancelEdit drops it.
                Me(Me.tablefn_GetTrnAccGLCode.Acc_TranSCControlColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' During an edit begun with BeginEdit, the Default version is the proposed value. So
            ''' calling SetAcc_TranSCNetProceedNull inside the edit already makes this return True
            ''' before EndEdit runs.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsAcc_TranSCNetProceedNull() As Boolean
                Return Me.IsNull(Me.tablefn_GetTrnAccGLCode.Acc_TranSCNetProceedColumn)
            End Function
            
            ''' <summary>
            ''' The value replaced here stays in the row's Original version until AcceptChanges, so
            ''' RejectChanges on the row brings it back.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetAcc_TranSCNetProceedNull()
                ' Same pattern as the other setters: the column object from the cached table is
                ' the key, and DBNull.Value is the stored marker.
                Me(Me.tablefn_GetTrnAccGLCode.Acc_TranSCNetProceedColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Each Is...Null function in this row is paired with a Set...Null method for the same
            ''' column. A value cleared by one is reported by the other on the next call, with no
            ''' caching in between.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsAcc_TranProceedNull() As Boolean
                Return Me.IsNull(Me.tablefn_GetTrnAccGLCode.Acc_TranProceedColumn)
            End Function
            
            ''' <summary>
            ''' Clearing Acc_TranProceed leaves Acc_TranSCNetProceed and every other column of the
            ''' row untouched; no member here clears or checks more than one column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetAcc_TranProceedNull()
                Me(Me.tablefn_GetTrnAccGLCode.Acc_TranProceedColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Tests only for DBNull. A column that holds any stored value, of whatever content,
            ''' returns False.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsAcc_TranCapitalNull() As Boolean
                ' Reads through the same cached table field as every other member of this class.
                ' Within this class, that field is the only link from the row to its column
                ' objects.
                Return Me.IsNull(Me.tablefn_GetTrnAccGLCode.Acc_TranCapitalColumn)
            End Function
            
            ''' <summary>
            ''' Worked case: on an unchanged row in a table, calling this moves RowState from
            ''' Unchanged to Modified. IsAcc_TranCapitalNull then returns True, and after
            ''' RejectChanges it returns whatever it returned before the call.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetAcc_TranCapitalNull()
                Me(Me.tablefn_GetTrnAccGLCode.Acc_TranCapitalColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' No value is converted or cast on this path, so this test never raises
            ''' StrongTypingException, whatever the column holds.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsAcc_TranTINull() As Boolean
                Return Me.IsNull(Me.tablefn_GetTrnAccGLCode.Acc_TranTIColumn)
            End Function
            
            ''' <summary>
            ''' If the column is read-only in its table, the indexer write can throw
            ''' ReadOnlyException instead of clearing it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetAcc_TranTINull()
                Me(Me.tablefn_GetTrnAccGLCode.Acc_TranTIColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Callers that branch on a missing GL code should test here, rather than compare a
            ''' fetched value with DBNull.Value themselves, so every check goes through
            ''' DataRow.IsNull in one way.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsAcc_TranGainNull() As Boolean
                Return Me.IsNull(Me.tablefn_GetTrnAccGLCode.Acc_TranGainColumn)
            End Function
            
            ''' <summary>
            ''' Because the write raises the table's column-change events, any handler on that table
            ''' sees Acc_TranGain change to DBNull, just as it would for an ordinary value.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetAcc_TranGainNull()
                Me(Me.tablefn_GetTrnAccGLCode.Acc_TranGainColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Checks the current or proposed value only; whether the column was empty when the row
            ''' was loaded is kept in the Original version, which this function does not look at.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsAcc_TranAmortAccreNull() As Boolean
                Return Me.IsNull(Me.tablefn_GetTrnAccGLCode.Acc_TranAmortAccreColumn)
            End Function
            
            ''' <summary>
            ''' Clearing leaves the column's DataType unchanged; DBNull is allowed in a column of
            ''' any type unless AllowDBNull forbids it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetAcc_TranAmortAccreNull()
                Me(Me.tablefn_GetTrnAccGLCode.Acc_TranAmortAccreColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Same null test as its siblings, keyed on the Acc_TranPreAcq column of the cached
            ''' table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsAcc_TranPreAcqNull() As Boolean
                Return Me.IsNull(Me.tablefn_GetTrnAccGLCode.Acc_TranPreAcqColumn)
            End Function
            
            ''' <summary>
            ''' When called on a row that is not yet added to a table, the change raises no table
            ''' events and sets no RowState beyond Detached.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetAcc_TranPreAcqNull()
                Me(Me.tablefn_GetTrnAccGLCode.Acc_TranPreAcqColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Returns True for a row whose Acc_TranExpenses has never been set, when the column's
            ''' DefaultValue is DBNull, which is the DataColumn default.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsAcc_TranExpensesNull() As Boolean
                Return Me.IsNull(Me.tablefn_GetTrnAccGLCode.Acc_TranExpensesColumn)
            End Function
            
            ''' <summary>
            ''' Setting a column that is already DBNull to DBNull again is still a write through the
            ''' indexer, so the column-change events still fire.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetAcc_TranExpensesNull()
                Me(Me.tablefn_GetTrnAccGLCode.Acc_TranExpensesColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' The Acc_TranFXGnL name is used exactly as the table defines it; the member names in
            ''' this class follow the column names as they stand.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsAcc_TranFXGnLNull() As Boolean
                Return Me.IsNull(Me.tablefn_GetTrnAccGLCode.Acc_TranFXGnLColumn)
            End Function
            
            ''' <summary>
            ''' Clears only Acc_TranFXGnL; clearing a related amount column needs its own Set...Null
            ''' call.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetAcc_TranFXGnLNull()
                Me(Me.tablefn_GetTrnAccGLCode.Acc_TranFXGnLColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Acc_TranDbCust and Acc_TranCrCust below are tested independently; an empty debit
            ''' column says nothing about its credit partner.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsAcc_TranDbCustNull() As Boolean
                Return Me.IsNull(Me.tablefn_GetTrnAccGLCode.Acc_TranDbCustColumn)
            End Function
            
            ''' <summary>
            ''' Each of these one-line setters makes exactly one indexer write, so a caller that
            ''' clears several columns on an attached row gets one ColumnChanged event per column. A
            ''' caller that wants the batch treated as one edit can wrap the calls in BeginEdit and
            ''' EndEdit.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetAcc_TranDbCustNull()
                Me(Me.tablefn_GetTrnAccGLCode.Acc_TranDbCustColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Same DBNull test keyed on the Acc_TranCrCust column; on a Deleted row this throws
            ''' rather than returning False.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsAcc_TranCrCustNull() As Boolean
                Return Me.IsNull(Me.tablefn_GetTrnAccGLCode.Acc_TranCrCustColumn)
            End Function
            
            ''' <summary>
            ''' Clears the credit-side counterpart of Acc_TranDbCust through the same indexer path
            ''' as every other setter here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetAcc_TranCrCustNull()
                Me(Me.tablefn_GetTrnAccGLCode.Acc_TranCrCustColumn) = Global.System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class fn_GetMstAccGLCodeRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Only DataTable code can create a DataRowBuilder, since its constructor is not
            ''' public, so rows of this type come from the owning table, for example through NewRow
            ''' or when rows are loaded, not from direct construction by callers. Friend further
            ''' limits the constructor to this assembly.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                ' The base constructor binds the row to the table carried by the builder. It must
                ' run before the next line, because Me.Table is only set once it returns.
                MyBase.New(rb)
                ' Caches the owning table as its typed class so every property and null helper
                ' below can reach its column objects directly. The CType throws
                ' InvalidCastException if the table is of another type, so a row of this class can
                ' only belong to a fn_GetMstAccGLCodeDataTable.
                Me.tablefn_GetMstAccGLCode = CType(Me.Table,fn_GetMstAccGLCodeDataTable)
            End Sub
            
            ''' <summary>
            ''' Exposes qAssetAccType as a String. The getter never returns Nothing for an empty
            ''' column; it throws instead, so callers test IsqAssetAccTypeNull first.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qAssetAccType() As String
                Get
                    ' The Try covers only the single read and cast, so the only failure it turns
                    ' into StrongTypingException is an InvalidCastException from that conversion.
                    Try 
                        ' In Visual Basic, CType of DBNull.Value to String throws
                        ' InvalidCastException, and that is how an empty column is detected here.
                        ' Worked case: a row whose qAssetAccType holds "S" returns "S". The same
                        ' row after SetqAssetAccTypeNull throws instead.
                        Return CType(Me(Me.tablefn_GetMstAccGLCode.qAssetAccTypeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        ' Rethrows as StrongTypingException, keeping the original cast failure as
                        ' InnerException. The message names both the column and the table, so a
                        ' caller's log shows which field of which row set was empty.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qAssetAccType' in table 'fn_GetMstAccGLCode' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Writes through the same indexer as the Set...Null methods, so it raises the
                    ' same column-change events and RowState change. To empty the column, call
                    ' SetqAssetAccTypeNull rather than relying on what this setter stores.
                    Me(Me.tablefn_GetMstAccGLCode.qAssetAccTypeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Acc_MstDrAmortAccre() As String
                Get
                    Try 
                        ' Same read-and-cast pattern as qAssetAccType: a stored string comes back
                        ' as is, and DBNull fails the cast.
                        Return CType(Me(Me.tablefn_GetMstAccGLCode.Acc_MstDrAmortAccreColumn),String)
                    Catch e As Global.System.InvalidCastException
                        ' The message literal is split with & _ only to keep the source line
                        ' short. The two pieces join into one constant string, so a text search
                        ' for the full word DBNull in the source will miss this message.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Acc_MstDrAmortAccre' in table 'fn_GetMstAccGLCode' is DBNu"& _ 
                                "ll.", e)
                    End Try
                End Get
                Set
                    ' Assigning a new debit code does not touch Acc_MstCrAmortAccre; debit and
                    ' credit columns of each pair are read and written separately.
                    Me(Me.tablefn_GetMstAccGLCode.Acc_MstDrAmortAccreColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Acc_MstCrAmortAccre() As String
                Get
                    Try 
                        ' Reads the credit-side partner of Acc_MstDrAmortAccre by the same cast,
                        ' and fails in the same way on DBNull.
                        Return CType(Me(Me.tablefn_GetMstAccGLCode.Acc_MstCrAmortAccreColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Acc_MstCrAmortAccre' in table 'fn_GetMstAccGLCode' is DBNu"& _ 
                                "ll.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablefn_GetMstAccGLCode.Acc_MstCrAmortAccreColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Acc_MstDrStockGain() As String
                Get
                    Try 
                        ' The getters in this class share one shape: read through the cached
                        ' table's column object, cast to String, and turn a failed cast into
                        ' StrongTypingException. A change to that shape has to be made in each
                        ' property.
                        Return CType(Me(Me.tablefn_GetMstAccGLCode.Acc_MstDrStockGainColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Acc_MstDrStockGain' in table 'fn_GetMstAccGLCode' is DBNu"& _ 
                                "ll.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablefn_GetMstAccGLCode.Acc_MstDrStockGainColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Acc_MstCrStockGain() As String
                Get
                    Try 
                        Return CType(Me(Me.tablefn_GetMstAccGLCode.Acc_MstCrStockGainColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Acc_MstCrStockGain' in table 'fn_GetMstAccGLCode' is DBNu"& _ 
                                "ll.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablefn_GetMstAccGLCode.Acc_MstCrStockGainColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Acc_MstDrUnFXGain() As String
                Get
                    Try 
                        ' Acc_MstDrUnFXGain and Acc_MstCrUnFXGain each have an Is...Null test
                        ' further down, which lets a caller avoid this getter's exception path.
                        Return CType(Me(Me.tablefn_GetMstAccGLCode.Acc_MstDrUnFXGainColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Acc_MstDrUnFXGain' in table 'fn_GetMstAccGLCode' is DBNul"& _ 
                                "l.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablefn_GetMstAccGLCode.Acc_MstDrUnFXGainColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Acc_MstCrUnFXGain() As String
                Get
                    Try 
                        Return CType(Me(Me.tablefn_GetMstAccGLCode.Acc_MstCrUnFXGainColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Acc_MstCrUnFXGain' in table 'fn_GetMstAccGLCode' is DBNul"& _ 
                                "l.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablefn_GetMstAccGLCode.Acc_MstCrUnFXGainColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Acc_MstDrAccInt() As String
                Get
                    Try 
                        ' Acc_MstDrAccInt and its Fx counterpart further down are distinct
                        ' columns; reading one never falls back to the other when it is empty.
                        Return CType(Me(Me.tablefn_GetMstAccGLCode.Acc_MstDrAccIntColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Acc_MstDrAccInt' in table 'fn_GetMstAccGLCode' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablefn_GetMstAccGLCode.Acc_MstDrAccIntColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Acc_MstCrAccInt() As String
                Get
                    Try 
                        Return CType(Me(Me.tablefn_GetMstAccGLCode.Acc_MstCrAccIntColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Acc_MstCrAccInt' in table 'fn_GetMstAccGLCode' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablefn_GetMstAccGLCode.Acc_MstCrAccIntColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Acc_MstDrDiminution() As String
                Get
                    Try 
                        ' On a row marked Deleted, this read throws
                        ' DeletedRowInaccessibleException before any cast happens. That exception
                        ' is not an InvalidCastException, so it passes through the Catch
                        ' unchanged.
                        Return CType(Me(Me.tablefn_GetMstAccGLCode.Acc_MstDrDiminutionColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Acc_MstDrDiminution' in table 'fn_GetMstAccGLCode' is DBN"& _ 
                                "ull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablefn_GetMstAccGLCode.Acc_MstDrDiminutionColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Acc_MstCrDiminution() As String
                Get
                    Try 
                        Return CType(Me(Me.tablefn_GetMstAccGLCode.Acc_MstCrDiminutionColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Acc_MstCrDiminution' in table 'fn_GetMstAccGLCode' is DBN"& _ 
                                "ull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablefn_GetMstAccGLCode.Acc_MstCrDiminutionColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Acc_MstDrAccIntFx() As String
                Get
                    Try 
                        Return CType(Me(Me.tablefn_GetMstAccGLCode.Acc_MstDrAccIntFxColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Acc_MstDrAccIntFx' in table 'fn_GetMstAccGLCode' is DBNul"& _ 
                                "l.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablefn_GetMstAccGLCode.Acc_MstDrAccIntFxColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Acc_MstCrAccIntFx() As String
                Get
                    Try 
                        Return CType(Me(Me.tablefn_GetMstAccGLCode.Acc_MstCrAccIntFxColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Acc_MstCrAccIntFx' in table 'fn_GetMstAccGLCode' is DBNul"& _ 
                                "l.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablefn_GetMstAccGLCode.Acc_MstCrAccIntFxColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Acc_MstDrAmortAccreFX() As String
                Get
                    Try 
                        ' For this column the split falls after DBN, but the two pieces still join
                        ' into the same single message as the other getters produce.
                        Return CType(Me(Me.tablefn_GetMstAccGLCode.Acc_MstDrAmortAccreFXColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Acc_MstDrAmortAccreFX' in table 'fn_GetMstAccGLCode' is DBN"& _ 
                                "ull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablefn_GetMstAccGLCode.Acc_MstDrAmortAccreFXColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Acc_MstCrAmortAccreFX() As String
                Get
                    Try 
                        Return CType(Me(Me.tablefn_GetMstAccGLCode.Acc_MstCrAmortAccreFXColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Acc_MstCrAmortAccreFX' in table 'fn_GetMstAccGLCode' is DBN"& _ 
                                "ull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablefn_GetMstAccGLCode.Acc_MstCrAmortAccreFXColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Acc_MstDrWTHTax() As String
                Get
                    Try 
                        ' Reading Acc_MstDrWTHTax inside an edit begun with BeginEdit returns the
                        ' proposed value, not the one last accepted.
                        Return CType(Me(Me.tablefn_GetMstAccGLCode.Acc_MstDrWTHTaxColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Acc_MstDrWTHTax' in table 'fn_GetMstAccGLCode' is DBNull."& _ 
                                "", e)
                    End Try
                End Get
                Set
                    ' Like every setter here, this write can throw NoNullAllowedException or
                    ' ReadOnlyException, depending on how the typed table defines the column.
                    Me(Me.tablefn_GetMstAccGLCode.Acc_MstDrWTHTaxColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Acc_MstCrWTHTax() As String
                Get
                    Try 
                        Return CType(Me(Me.tablefn_GetMstAccGLCode.Acc_MstCrWTHTaxColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Acc_MstCrWTHTax' in table 'fn_GetMstAccGLCode' is DBNull."& _ 
                                "", e)
                    End Try
                End Get
                Set
                    Me(Me.tablefn_GetMstAccGLCode.Acc_MstCrWTHTaxColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Returns True only when qAssetAccType holds DBNull. This is the check to make before
            ''' reading the qAssetAccType property, whose getter throws StrongTypingException in
            ''' exactly that case.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqAssetAccTypeNull() As Boolean
                Return Me.IsNull(Me.tablefn_GetMstAccGLCode.qAssetAccTypeColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqAssetAccTypeNull()
                ' Stores DBNull.Value directly, which is the supported way to empty the column,
                ' since the qAssetAccType getter and IsqAssetAccTypeNull both treat DBNull as the
                ' empty state.
                Me(Me.tablefn_GetMstAccGLCode.qAssetAccTypeColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsAcc_MstDrAmortAccreNull() As Boolean
                ' Worked case: after SetAcc_MstDrAmortAccreNull, this returns True, and reading
                ' Acc_MstDrAmortAccre then throws StrongTypingException. Assigning any string
                ' through the property makes this return False again.
                Return Me.IsNull(Me.tablefn_GetMstAccGLCode.Acc_MstDrAmortAccreColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetAcc_MstDrAmortAccreNull()
                Me(Me.tablefn_GetMstAccGLCode.Acc_MstDrAmortAccreColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsAcc_MstCrAmortAccreNull() As Boolean
                Return Me.IsNull(Me.tablefn_GetMstAccGLCode.Acc_MstCrAmortAccreColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetAcc_MstCrAmortAccreNull()
                ' Clears only the credit column; its debit partner keeps its value until
                ' SetAcc_MstDrAmortAccreNull is called too.
                Me(Me.tablefn_GetMstAccGLCode.Acc_MstCrAmortAccreColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsAcc_MstDrStockGainNull() As Boolean
                Return Me.IsNull(Me.tablefn_GetMstAccGLCode.Acc_MstDrStockGainColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetAcc_MstDrStockGainNull()
                Me(Me.tablefn_GetMstAccGLCode.Acc_MstDrStockGainColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsAcc_MstCrStockGainNull() As Boolean
                ' Uses the same column object as the Acc_MstCrStockGain property, so this test and
                ' that getter always look at the same field and the same row version.
                Return Me.IsNull(Me.tablefn_GetMstAccGLCode.Acc_MstCrStockGainColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetAcc_MstCrStockGainNull()
                Me(Me.tablefn_GetMstAccGLCode.Acc_MstCrStockGainColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsAcc_MstDrUnFXGainNull() As Boolean
                Return Me.IsNull(Me.tablefn_GetMstAccGLCode.Acc_MstDrUnFXGainColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetAcc_MstDrUnFXGainNull()
                ' Clears Acc_MstDrUnFXGain by the same indexer write, so the row's column-change
                ' events fire and RowState can change.
                Me(Me.tablefn_GetMstAccGLCode.Acc_MstDrUnFXGainColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsAcc_MstCrUnFXGainNull() As Boolean
                ' Tests the credit-side unrealised FX column by DataRow.IsNull, like each other
                ' Is...Null function in this class.
                Return Me.IsNull(Me.tablefn_GetMstAccGLCode.Acc_MstCrUnFXGainColumn)
            End Function
            
        End Class
        
    End Class
    
End Namespace
