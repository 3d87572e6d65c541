' Gives typed access to rows of two dataset tables, fn_GetTrnAccGLCode and fn_GetMstAccGLCode, by
' reading and writing each column through the DataRow indexer. Each row finds the DataColumn it
' needs through the typed table that owns it: the rows keep a reference to that table in a field,
' and the table exposes one column property per field. The string getters turn the
' InvalidCastException raised by casting a stored DBNull into a StrongTypingException that names
' the column and table. For that reason, callers are expected to check the matching Is...Null
' method before reading. The Set...Null methods store DBNull explicitly, and the Is...Null methods
' detect it without throwing.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_CALSAVOAccounting
    
    Partial Public Class dsCALSAVOAccounting
        Inherits Global.System.Data.DataSet
        
        Partial Public Class fn_GetTrnAccGLCodeRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Clears qAssestAccType on this fn_GetTrnAccGLCode row by storing Convert.DBNull. Note
            ''' that the spelling "Assest" differs from qAssetAccType on fn_GetMstAccGLCodeRow, so
            ''' code that moves values between the two row types has to use each name as it stands.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqAssestAccTypeNull()
                ' Writing through the DataRow indexer raises the table's ColumnChanging and
                ' ColumnChanged events and enforces the column's settings. A read-only column
                ' raises ReadOnlyException, and a column that disallows nulls rejects DBNull with
                ' NoNullAllowedException.
                Me(Me.tablefn_GetTrnAccGLCode.qAssestAccTypeColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Returns True only when the stored value is DBNull. This is the guard to use before
            ''' any typed read of Acc_TranSCControl, the same way each Is...Null check in
            ''' fn_GetMstAccGLCodeRow protects a getter that throws on DBNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsAcc_TranSCControlNull() As Boolean
                ' DataRow.IsNull reads the row's current or proposed value. On a row that has been
                ' deleted, no current value is reachable, so the call throws instead of returning.
                Return Me.IsNull(Me.tablefn_GetTrnAccGLCode.Acc_TranSCControlColumn)
            End Function
            
            ''' <summary>
            ''' Example: on a row whose Acc_TranSCControl holds a value and whose changes were
            ''' accepted, calling this method makes IsAcc_TranSCControlNull return True. A later
            ''' RejectChanges brings back the earlier value.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetAcc_TranSCControlNull()
                ' Between BeginEdit and EndEdit, this DBNull is held as a proposed value, and
                ' CancelEdit discards it. Outside an edit, the change applies at once.
                Me(Me.tablefn_GetTrnAccGLCode.Acc_TranSCControlColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Only DBNull counts as null here. A row holding an empty string in
            ''' Acc_TranSCNetProceed returns False, so callers that treat blank text as missing need
            ''' their own check.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsAcc_TranSCNetProceedNull() As Boolean
                Return Me.IsNull(Me.tablefn_GetTrnAccGLCode.Acc_TranSCNetProceedColumn)
            End Function
            
            ''' <summary>
            ''' Sets only Acc_TranSCNetProceed to DBNull and leaves every other column of the row
            ''' unchanged. Clearing several columns therefore takes one call per column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetAcc_TranSCNetProceedNull()
                Me(Me.tablefn_GetTrnAccGLCode.Acc_TranSCNetProceedColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' The null state is kept per column. For example, Acc_TranProceed can be DBNull while
            ''' Acc_TranSCNetProceed on the same row holds a value, so checking one tells nothing
            ''' about the other.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsAcc_TranProceedNull() As Boolean
                Return Me.IsNull(Me.tablefn_GetTrnAccGLCode.Acc_TranProceedColumn)
            End Function
            
            ''' <summary>
            ''' Convert.DBNull is the same object as DBNull.Value, so the IsNull check in
            ''' IsAcc_TranProceedNull recognises what this method stores.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetAcc_TranProceedNull()
                Me(Me.tablefn_GetTrnAccGLCode.Acc_TranProceedColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' A row just returned by NewRow holds each column's DefaultValue. Where that default
            ''' is left as DBNull, this method returns True until a value is assigned.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsAcc_TranCapitalNull() As Boolean
                Return Me.IsNull(Me.tablefn_GetTrnAccGLCode.Acc_TranCapitalColumn)
            End Function
            
            ''' <summary>
            ''' Also works on a row from NewRow that has not yet been added to the table. The DBNull
            ''' is then carried into the table when the row is added.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetAcc_TranCapitalNull()
                Me(Me.tablefn_GetTrnAccGLCode.Acc_TranCapitalColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Returns a Boolean and does not throw because a value is DBNull, so it can be used to
            ''' filter rows before reading Acc_TranTI.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsAcc_TranTINull() As Boolean
                Return Me.IsNull(Me.tablefn_GetTrnAccGLCode.Acc_TranTIColumn)
            End Function
            
            ''' <summary>
            ''' Storing DBNull marks an Unchanged row as Modified. A later update of the dataset's
            ''' changes would then carry the cleared Acc_TranTI along with the other edits.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetAcc_TranTINull()
                Me(Me.tablefn_GetTrnAccGLCode.Acc_TranTIColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Same check as the other Is...Null members, pointed at Acc_TranGainColumn. The column
            ''' object comes from the owning table each time, so the row keeps no column state of
            ''' its own.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsAcc_TranGainNull() As Boolean
                Return Me.IsNull(Me.tablefn_GetTrnAccGLCode.Acc_TranGainColumn)
            End Function
            
            ''' <summary>
            ''' Clears Acc_TranGain. If a ColumnChanging handler on the table throws, the exception
            ''' reaches the caller and the value is not stored.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetAcc_TranGainNull()
                Me(Me.tablefn_GetTrnAccGLCode.Acc_TranGainColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Checks Acc_TranAmortAccre for DBNull. A stored value of zero or an empty string is
            ''' not DBNull, so it returns False.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsAcc_TranAmortAccreNull() As Boolean
                Return Me.IsNull(Me.tablefn_GetTrnAccGLCode.Acc_TranAmortAccreColumn)
            End Function
            
            ''' <summary>
            ''' Clears Acc_TranAmortAccre. This is the only member in this class that writes that
            ''' column; everything else here either reads null state or clears a column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetAcc_TranAmortAccreNull()
                Me(Me.tablefn_GetTrnAccGLCode.Acc_TranAmortAccreColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Reports whether Acc_TranPreAcq is DBNull, reading the same value that a typed read
            ''' of this column would see.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsAcc_TranPreAcqNull() As Boolean
                Return Me.IsNull(Me.tablefn_GetTrnAccGLCode.Acc_TranPreAcqColumn)
            End Function
            
            ''' <summary>
            ''' Clears Acc_TranPreAcq. Calling it on a column that is already DBNull stores DBNull
            ''' again and changes nothing visible.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetAcc_TranPreAcqNull()
                Me(Me.tablefn_GetTrnAccGLCode.Acc_TranPreAcqColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Guard for Acc_TranExpenses. Test it first in code that branches on whether a value
            ''' exists for this column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsAcc_TranExpensesNull() As Boolean
                Return Me.IsNull(Me.tablefn_GetTrnAccGLCode.Acc_TranExpensesColumn)
            End Function
            
            ''' <summary>
            ''' Clears Acc_TranExpenses by writing DBNull through the indexer, with the same events
            ''' and constraint checks as the other clear methods.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetAcc_TranExpensesNull()
                Me(Me.tablefn_GetTrnAccGLCode.Acc_TranExpensesColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Checks Acc_TranFXGnL. The result reflects the row's proposed value while an edit is
            ''' open, not the value last accepted.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsAcc_TranFXGnLNull() As Boolean
                Return Me.IsNull(Me.tablefn_GetTrnAccGLCode.Acc_TranFXGnLColumn)
            End Function
            
            ''' <summary>
            ''' Clears Acc_TranFXGnL. GetChanges and HasChanges then see this row as changed until
            ''' AcceptChanges is called.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetAcc_TranFXGnLNull()
                Me(Me.tablefn_GetTrnAccGLCode.Acc_TranFXGnLColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Reports whether Acc_TranDbCust is DBNull, following the same single-column pattern
            ''' as the checks above.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsAcc_TranDbCustNull() As Boolean
                Return Me.IsNull(Me.tablefn_GetTrnAccGLCode.Acc_TranDbCustColumn)
            End Function
            
            ''' <summary>
            ''' Clears Acc_TranDbCust. It pairs with IsAcc_TranDbCustNull, which returns True
            ''' straight after this call.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetAcc_TranDbCustNull()
                Me(Me.tablefn_GetTrnAccGLCode.Acc_TranDbCustColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Reports whether Acc_TranCrCust is DBNull. The Dr/Cr-named columns are separate, so
            ''' each one needs its own check.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsAcc_TranCrCustNull() As Boolean
                Return Me.IsNull(Me.tablefn_GetTrnAccGLCode.Acc_TranCrCustColumn)
            End Function
            
            ''' <summary>
            ''' Clears Acc_TranCrCust and leaves Acc_TranDbCust untouched, even though the two
            ''' column names differ only in their middle part.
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
            ''' Friend limits construction to this assembly, and a DataRowBuilder is only produced
            ''' by DataTable's row-creation machinery. Callers outside the assembly therefore get
            ''' these rows from the table rather than building them directly.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                ' The base constructor has to run first, because it binds the row to its table and
                ' record. Me.Table is not set until it returns.
                MyBase.New(rb)
                ' Stores the owning table as its typed class so that each accessor below can reach
                ' its column property without casting again. If the builder belongs to a table of
                ' another type, this cast raises InvalidCastException.
                Me.tablefn_GetMstAccGLCode = CType(Me.Table,fn_GetMstAccGLCodeDataTable)
            End Sub
            
            ''' <summary>
            ''' Reads the stored object and converts it with CType. When the value is DBNull the
            ''' conversion fails, and the getter rethrows the failure as a StrongTypingException
            ''' with the original exception as its inner exception. Example: if
            ''' IsqAssetAccTypeNull() returns True, reading qAssetAccType throws.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qAssetAccType() As String
                Get
                    ' Only the conversion is wrapped by this Try. Exceptions from the indexer
                    ' itself, such as reading a deleted row, pass out unchanged and are not
                    ' reworded.
                    Try 
                        Return CType(Me(Me.tablefn_GetMstAccGLCode.qAssetAccTypeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        ' Under Option Strict Off, CType turns a boxed number into its text, so
                        ' that case does not reach this Catch. A DBNull cannot be converted and
                        ' lands here, which is why the message speaks of DBNull.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qAssetAccType' in table 'fn_GetMstAccGLCode' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The value goes through the indexer, so the column's MaxLength, read-only and
                    ' null settings apply and the column change events fire.
                    Me(Me.tablefn_GetMstAccGLCode.qAssetAccTypeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Reads Acc_MstDrAmortAccre as a String and throws StrongTypingException when the
            ''' value is DBNull. Its partner Acc_MstCrAmortAccre is a separate column with its own
            ''' null state.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Acc_MstDrAmortAccre() As String
                Get
                    Try 
                        ' CType with String as the target returns the stored string unchanged.
                        ' Only a DBNull in this column makes this line throw.
                        Return CType(Me(Me.tablefn_GetMstAccGLCode.Acc_MstDrAmortAccreColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Acc_MstDrAmortAccre' in table 'fn_GetMstAccGLCode' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablefn_GetMstAccGLCode.Acc_MstDrAmortAccreColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Mirrors Acc_MstDrAmortAccre for the Cr column. Reading one of the pair never touches
            ''' the other, so each needs its own Is...Null guard.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Acc_MstCrAmortAccre() As String
                Get
                    Try 
                        Return CType(Me(Me.tablefn_GetMstAccGLCode.Acc_MstCrAmortAccreColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Acc_MstCrAmortAccre' in table 'fn_GetMstAccGLCode' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablefn_GetMstAccGLCode.Acc_MstCrAmortAccreColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Reads Acc_MstDrStockGain. Check IsAcc_MstDrStockGainNull first; otherwise a row
            ''' where this column is DBNull stops the caller with StrongTypingException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Acc_MstDrStockGain() As String
                Get
                    Try 
                        Return CType(Me(Me.tablefn_GetMstAccGLCode.Acc_MstDrStockGainColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Acc_MstDrStockGain' in table 'fn_GetMstAccGLCode' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablefn_GetMstAccGLCode.Acc_MstDrStockGainColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Reads and writes Acc_MstCrStockGain. Its setter can store text but has no way to
            ''' store DBNull, which is what SetAcc_MstCrStockGainNull is for.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Acc_MstCrStockGain() As String
                Get
                    Try 
                        Return CType(Me(Me.tablefn_GetMstAccGLCode.Acc_MstCrStockGainColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Acc_MstCrStockGain' in table 'fn_GetMstAccGLCode' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablefn_GetMstAccGLCode.Acc_MstCrStockGainColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Reads Acc_MstDrUnFXGain, rewording a DBNull failure so that the message names this
            ''' column and the fn_GetMstAccGLCode table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Acc_MstDrUnFXGain() As String
                Get
                    Try 
                        Return CType(Me(Me.tablefn_GetMstAccGLCode.Acc_MstDrUnFXGainColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Acc_MstDrUnFXGain' in table 'fn_GetMstAccGLCode' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablefn_GetMstAccGLCode.Acc_MstDrUnFXGainColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Reads Acc_MstCrUnFXGain. The guard IsAcc_MstCrUnFXGainNull appears near the end of
            ''' this class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Acc_MstCrUnFXGain() As String
                Get
                    Try 
                        Return CType(Me(Me.tablefn_GetMstAccGLCode.Acc_MstCrUnFXGainColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Acc_MstCrUnFXGain' in table 'fn_GetMstAccGLCode' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablefn_GetMstAccGLCode.Acc_MstCrUnFXGainColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Reads Acc_MstDrAccInt. Acc_MstDrAccIntFx further down is a different column, so a
            ''' value in one says nothing about the other.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Acc_MstDrAccInt() As String
                Get
                    Try 
                        Return CType(Me(Me.tablefn_GetMstAccGLCode.Acc_MstDrAccIntColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Acc_MstDrAccInt' in table 'fn_GetMstAccGLCode' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablefn_GetMstAccGLCode.Acc_MstDrAccIntColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Reads Acc_MstCrAccInt through the cached table field. The column object is looked up
            ''' on each access rather than held by the row.
            ''' </summary>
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
            
            ''' <summary>
            ''' Reads Acc_MstDrDiminution. Like every getter here, it raises StrongTypingException,
            ''' not InvalidCastException, so catch blocks should target that type.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Acc_MstDrDiminution() As String
                Get
                    Try 
                        Return CType(Me(Me.tablefn_GetMstAccGLCode.Acc_MstDrDiminutionColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Acc_MstDrDiminution' in table 'fn_GetMstAccGLCode' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablefn_GetMstAccGLCode.Acc_MstDrDiminutionColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Reads and writes Acc_MstCrDiminution, with the same DBNull handling as the Dr column
            ''' of the pair.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Acc_MstCrDiminution() As String
                Get
                    Try 
                        Return CType(Me(Me.tablefn_GetMstAccGLCode.Acc_MstCrDiminutionColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Acc_MstCrDiminution' in table 'fn_GetMstAccGLCode' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablefn_GetMstAccGLCode.Acc_MstCrDiminutionColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Reads Acc_MstDrAccIntFx. On a row that came straight from NewRow, this throws until
            ''' a value is assigned, unless the column has a non-null default.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Acc_MstDrAccIntFx() As String
                Get
                    Try 
                        Return CType(Me(Me.tablefn_GetMstAccGLCode.Acc_MstDrAccIntFxColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Acc_MstDrAccIntFx' in table 'fn_GetMstAccGLCode' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablefn_GetMstAccGLCode.Acc_MstDrAccIntFxColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Reads Acc_MstCrAccIntFx. Setting it inside BeginEdit keeps the value as proposed
            ''' until EndEdit.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Acc_MstCrAccIntFx() As String
                Get
                    Try 
                        Return CType(Me(Me.tablefn_GetMstAccGLCode.Acc_MstCrAccIntFxColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Acc_MstCrAccIntFx' in table 'fn_GetMstAccGLCode' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablefn_GetMstAccGLCode.Acc_MstCrAccIntFxColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Reads Acc_MstDrAmortAccreFX, a column separate from Acc_MstDrAmortAccre even though
            ''' the names share a stem.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Acc_MstDrAmortAccreFX() As String
                Get
                    Try 
                        Return CType(Me(Me.tablefn_GetMstAccGLCode.Acc_MstDrAmortAccreFXColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Acc_MstDrAmortAccreFX' in table 'fn_GetMstAccGLCode' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablefn_GetMstAccGLCode.Acc_MstDrAmortAccreFXColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Reads Acc_MstCrAmortAccreFX, which pairs with Acc_MstDrAmortAccreFX above.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Acc_MstCrAmortAccreFX() As String
                Get
                    Try 
                        Return CType(Me(Me.tablefn_GetMstAccGLCode.Acc_MstCrAmortAccreFXColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Acc_MstCrAmortAccreFX' in table 'fn_GetMstAccGLCode' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablefn_GetMstAccGLCode.Acc_MstCrAmortAccreFXColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Reads Acc_MstDrWTHTax and converts a DBNull failure into StrongTypingException,
            ''' keeping the original as the inner exception.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Acc_MstDrWTHTax() As String
                Get
                    Try 
                        Return CType(Me(Me.tablefn_GetMstAccGLCode.Acc_MstDrWTHTaxColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Acc_MstDrWTHTax' in table 'fn_GetMstAccGLCode' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablefn_GetMstAccGLCode.Acc_MstDrWTHTaxColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Reads and writes Acc_MstCrWTHTax. This is the last Dr/Cr property pair in the class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Acc_MstCrWTHTax() As String
                Get
                    Try 
                        Return CType(Me(Me.tablefn_GetMstAccGLCode.Acc_MstCrWTHTaxColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Acc_MstCrWTHTax' in table 'fn_GetMstAccGLCode' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablefn_GetMstAccGLCode.Acc_MstCrWTHTaxColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Guard for the qAssetAccType getter. Use it as "If Not row.IsqAssetAccTypeNull() Then
            ''' s = row.qAssetAccType" to avoid the StrongTypingException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqAssetAccTypeNull() As Boolean
                Return Me.IsNull(Me.tablefn_GetMstAccGLCode.qAssetAccTypeColumn)
            End Function
            
            ''' <summary>
            ''' Stores DBNull in qAssetAccType. Afterwards, reading the qAssetAccType property
            ''' throws until a string is assigned again.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqAssetAccTypeNull()
                Me(Me.tablefn_GetMstAccGLCode.qAssetAccTypeColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Returns True when Acc_MstDrAmortAccre is DBNull, which is exactly the case in which
            ''' its getter would throw.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsAcc_MstDrAmortAccreNull() As Boolean
                Return Me.IsNull(Me.tablefn_GetMstAccGLCode.Acc_MstDrAmortAccreColumn)
            End Function
            
            ''' <summary>
            ''' Clears Acc_MstDrAmortAccre. The reverse step is to assign a string through the
            ''' Acc_MstDrAmortAccre property.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetAcc_MstDrAmortAccreNull()
                Me(Me.tablefn_GetMstAccGLCode.Acc_MstDrAmortAccreColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Guard for the Acc_MstCrAmortAccre getter. It reads the same column object the getter
            ''' uses, so the two always agree.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsAcc_MstCrAmortAccreNull() As Boolean
                Return Me.IsNull(Me.tablefn_GetMstAccGLCode.Acc_MstCrAmortAccreColumn)
            End Function
            
            ''' <summary>
            ''' Clears Acc_MstCrAmortAccre and marks an Unchanged row as Modified.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetAcc_MstCrAmortAccreNull()
                Me(Me.tablefn_GetMstAccGLCode.Acc_MstCrAmortAccreColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Returns True when Acc_MstDrStockGain holds DBNull. An empty string returns False and
            ''' can be read without an exception.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsAcc_MstDrStockGainNull() As Boolean
                Return Me.IsNull(Me.tablefn_GetMstAccGLCode.Acc_MstDrStockGainColumn)
            End Function
            
            ''' <summary>
            ''' Clears Acc_MstDrStockGain by writing Convert.DBNull, subject to the column's null
            ''' setting.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetAcc_MstDrStockGainNull()
                Me(Me.tablefn_GetMstAccGLCode.Acc_MstDrStockGainColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Guard for the Acc_MstCrStockGain getter. It returns a Boolean instead of throwing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsAcc_MstCrStockGainNull() As Boolean
                Return Me.IsNull(Me.tablefn_GetMstAccGLCode.Acc_MstCrStockGainColumn)
            End Function
            
            ''' <summary>
            ''' Clears Acc_MstCrStockGain. IsAcc_MstCrStockGainNull returns True right after.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetAcc_MstCrStockGainNull()
                Me(Me.tablefn_GetMstAccGLCode.Acc_MstCrStockGainColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Guard for Acc_MstDrUnFXGain. It reads the proposed value during an open edit.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsAcc_MstDrUnFXGainNull() As Boolean
                Return Me.IsNull(Me.tablefn_GetMstAccGLCode.Acc_MstDrUnFXGainColumn)
            End Function
            
            ''' <summary>
            ''' Clears Acc_MstDrUnFXGain. A ColumnChanging handler on the table can still block the
            ''' write by throwing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetAcc_MstDrUnFXGainNull()
                Me(Me.tablefn_GetMstAccGLCode.Acc_MstDrUnFXGainColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Guard for the Acc_MstCrUnFXGain getter. It returns True only when the column holds
            ''' DBNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsAcc_MstCrUnFXGainNull() As Boolean
                Return Me.IsNull(Me.tablefn_GetMstAccGLCode.Acc_MstCrUnFXGainColumn)
            End Function
            
        End Class
        
    End Class
    
End Namespace
